Option Strict On
Option Explicit On

Namespace util
Public Class PriceUtil
    ''' <summary>
    ''' 消費税計算
    ''' </summary>
    ''' <param name="Price">購入金額</param>
    ''' <param name="TaxRate">消費税率</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTax(ByVal Price As Decimal, ByVal TaxRate As Decimal) As Decimal
        Dim Tax As Decimal = 0
        '商品金額、消費税なんらか0の場合0を返す
        If Price = 0 Or TaxRate = 0 Then
            Return Tax
        End If

        ' The rate is given as a percentage, so 8 becomes 0.08.
        TaxRate = TaxRate / 100
        Tax = Price * TaxRate
        ' Rounds toward zero: 1234 at 8% gives 98.72, which becomes 98, and -1234 gives -98.72,
        ' which becomes -98.
        If Tax > 0 Then
            Tax = Math.Floor(Tax)
        Else
            Tax = Tax * -1
            Tax = Math.Floor(Tax)
            Tax = Tax * -1
        End If

        '消費税返却
        Return Tax
    End Function

    ''' <summary>
    ''' 内消費税額
    ''' </summary>
    ''' <param name="PriceIncludedTax">内に消費税を含む購入金額</param>
    ''' <param name="TaxRate">消費税率 例：8%</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetIncludedTax(ByVal PriceIncludedTax As Decimal, ByVal TaxRate As Decimal) As Decimal
        Dim Tax As Decimal = 0
        '商品金額、消費税なんらか0の場合0を返す
        If PriceIncludedTax = 0 Or TaxRate = 0 Then
            Return Tax
        End If

        TaxRate = TaxRate / 100
        ' Extracts the tax already inside a gross price as price × r / (1 + r). For example, 1080
        ' at 8% gives 80, and 1000 at 8% gives 74.07, which becomes 74.
        Tax = PriceIncludedTax * TaxRate / (1 + TaxRate)
        ' Rounds toward zero in the same way as GetTax.
        If Tax > 0 Then
            Tax = Math.Floor(Tax)
        Else
            Tax = Tax * -1
            Tax = Math.Floor(Tax)
            Tax = Tax * -1
        End If

        '消費税返却
        Return Tax
    End Function
End Class
End Namespace
