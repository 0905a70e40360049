Partial Class M023_COMMON_SUP_DataSet

End Class
