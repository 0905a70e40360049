' Holds one record as auto-implemented properties with no logic, so values come back exactly as
' set; RT_CD through GOODS_CD repeat in the other two classes here.
Namespace dto
Public Class DTO_PACKAGE_OIL
    Public Property RT_CD As String
    Public Property SEASONALITY As String
    Public Property SEASONALITY_KBN As String
    Public Property GOODS_CD As String
    ''' <summary>
    ''' Typed Object, so any value or Nothing fits here and readers must cast it.
    ''' </summary>
    Public Property DEP_TERM_FROM As Object
    Public Property DEP_TERM_END As Object
    Public Property IN_OUT_FLG As Nullable(Of Boolean)
    Public Property TARIFF_COMMIT_FLG As Nullable(Of Boolean)
    ''' <summary>
    ''' Nothing stays distinct from zero; each MIN and MAX pair is set separately, with no ordering
    ''' enforced.
    ''' </summary>
    Public Property ADT_TARIFF_MIN As Nullable(Of Integer)
    Public Property ADT_TARIFF_MAX As Nullable(Of Integer)
    Public Property CHD_TARIFF_MIN As Nullable(Of Integer)
    Public Property CHD_TARIFF_MAX As Nullable(Of Integer)
    Public Property INF_TARIFF_MIN As Nullable(Of Integer)
    Public Property INF_TARIFF_MAX As Nullable(Of Integer)
    Public Property STANDARD_BASE_DAY As Object
    Public Property REMARKS As String
    Public Property EDIT_TIME As Object
    Public Property EDIT_RT_CD As String
    Public Property EDIT_EMP_CD As String
End Class
End Namespace
