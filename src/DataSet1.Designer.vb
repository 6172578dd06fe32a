'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Private tableBakhsh As BakhshDataTable

    Private tableType As TypeDataTable

    Private tableSegment As SegmentDataTable

    Private tableWork As WorkDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DataSet1"
        Me.tableBakhsh = New BakhshDataTable()
        MyBase.Tables.Add(Me.tableBakhsh)
        Me.tableType = New TypeDataTable()
        MyBase.Tables.Add(Me.tableType)
        Me.tableSegment = New SegmentDataTable()
        MyBase.Tables.Add(Me.tableSegment)
        Me.tableWork = New WorkDataTable()
        MyBase.Tables.Add(Me.tableWork)
    End Sub

    Public ReadOnly Property Bakhsh() As BakhshDataTable
        Get
            Return Me.tableBakhsh
        End Get
    End Property

    Public ReadOnly Property Type() As TypeDataTable
        Get
            Return Me.tableType
        End Get
    End Property

    Public ReadOnly Property Segment() As SegmentDataTable
        Get
            Return Me.tableSegment
        End Get
    End Property

    Public ReadOnly Property Work() As WorkDataTable
        Get
            Return Me.tableWork
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class BakhshDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Bakhsh")
            MyBase.Columns.Add("idBakhsh", GetType(Integer))
            MyBase.Columns.Add("name", GetType(String))
            MyBase.Columns.Add("comment", GetType(String))
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class TypeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Type")
            MyBase.Columns.Add("idType", GetType(Integer))
            MyBase.Columns.Add("name", GetType(String))
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class SegmentDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Segment")
            MyBase.Columns.Add("idSegment", GetType(Integer))
            MyBase.Columns.Add("nameSegment", GetType(String))
            MyBase.Columns.Add("price", GetType(String))
            MyBase.Columns.Add("number", GetType(Integer))
            MyBase.Columns.Add("company", GetType(String))
            MyBase.Columns.Add("comment", GetType(String))
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class WorkDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Work")
            MyBase.Columns.Add("idWork", GetType(Integer))
            MyBase.Columns.Add("idSystem", GetType(Integer))
            MyBase.Columns.Add("Comment", GetType(String))
            MyBase.Columns.Add("hazine", GetType(String))
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    '''<summary>
    '''Reads all the rows of one table of db1 into its typed DataTable.
    '''</summary>
    Public MustInherit Class TableAdapter(Of TTable As Global.System.Data.DataTable)

        Public Property ClearBeforeFill() As Boolean

        Public Function Fill(ByVal dataTable As TTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter()
            adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection(Global.computer.My.MySettings.Default.db1ConnectionString)
            adapter.SelectCommand.CommandText = "SELECT * FROM [" & dataTable.TableName & "]"
            Return adapter.Fill(dataTable)
        End Function
    End Class

    Public Class BakhshTableAdapter
        Inherits TableAdapter(Of DataSet1.BakhshDataTable)
    End Class

    Public Class TypeTableAdapter
        Inherits TableAdapter(Of DataSet1.TypeDataTable)
    End Class

    Public Class SegmentTableAdapter
        Inherits TableAdapter(Of DataSet1.SegmentDataTable)
    End Class

    Public Class WorkTableAdapter
        Inherits TableAdapter(Of DataSet1.WorkDataTable)
    End Class
End Namespace
