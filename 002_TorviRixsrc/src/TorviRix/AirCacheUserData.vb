Imports TorviRix.src
Namespace Global.TorviRix
'''<summary>
'''The agent sign-in of the air availability cache request: table M05_AGNT with AGNT_ID and AGNT_PWD.
'''</summary>
Public Class AirCacheUserData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The table is created once in the constructor and never replaced, so M05_AGNT always returns
    ''' the same instance that is registered in Tables.
    ''' </summary>
    Private tableM05_AGNT As M05_AGNTDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "AirCacheUserData"
        Me.tableM05_AGNT = New M05_AGNTDataTable()
        ' Registering the table in Tables makes it reachable by the name "M05_AGNT" and part of
        ' the set's XML output.
        MyBase.Tables.Add(Me.tableM05_AGNT)
    End Sub

    Public ReadOnly Property M05_AGNT() As M05_AGNTDataTable
        Get
            Return Me.tableM05_AGNT
        End Get
    End Property

    Public Class M05_AGNTDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M05_AGNT")
            Me.Columns.Add("AGNT_ID", GetType(String))
            Me.Columns.Add("AGNT_PWD", GetType(String))
        End Sub

        ''' <summary>
        ''' NewRow builds its row through NewRowFromBuilder, so this cast always succeeds. The row
        ''' stays detached until AddM05_AGNTRow adds it.
        ''' </summary>
        Public Function NewM05_AGNTRow() As M05_AGNTRow
            Return CType(Me.NewRow, M05_AGNTRow)
        End Function

        Public Sub AddM05_AGNTRow(ByVal row As M05_AGNTRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M05_AGNTRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it builds new rows, so it must match the class that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M05_AGNTRow)
        End Function
    End Class

    Public Class M05_AGNTRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property AGNT_ID() As String
            Get
                ' A column that was never set holds DBNull. Casting that to String throws
                ' InvalidCastException, so set both columns before reading them.
                Return CType(Me("AGNT_ID"), String)
            End Get
            Set
                Me("AGNT_ID") = value
            End Set
        End Property

        Public Property AGNT_PWD() As String
            Get
                Return CType(Me("AGNT_PWD"), String)
            End Get
            Set
                Me("AGNT_PWD") = value
            End Set
        End Property
    End Class
End Class
End Namespace
