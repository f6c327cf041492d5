Imports System.Data.OleDb

''' <summary>
''' The typed data set of Sijil.mdb: the register (Sijil) and the table that the client sheets
''' print (TmpSijil), which carry the same columns.
''' </summary>
Public Class SijilDataSet
    Inherits DataSet

    ''' <summary>
    ''' Sijil and TmpSijil share one column layout, so rows of the register and of the client-sheet
    ''' table convert into the same types whichever table the adapters fill.
    ''' </summary>
    Public ReadOnly Sijil As New SijilDataTable("Sijil")
    Public ReadOnly TmpSijil As New SijilDataTable("TmpSijil")

    Public Sub New()
        Tables.Add(Sijil)
        Tables.Add(TmpSijil)
    End Sub

    Public Class SijilDataTable
        Inherits DataTable

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            ' Num, Ordre, DateO and Montant are typed. Every column added by name alone, here and
            ' in the loop below, is a String column. Values read by Fill are converted to these
            ' types.
            Columns.Add("Num", GetType(Integer))
            Columns.Add("Ordre", GetType(Integer))
            Columns.Add("DateO", GetType(Date))
            Columns.Add("Nature")
            Columns.Add("CodeNat")
            Columns.Add("Montant", GetType(Double))
            For Each colonne As String In {"Nom", "NatBenif", "Remarques", "Bureau", "Autorisation", "Login", "MP", "Adresse", "Tél", "Ville", "CIN"}
                Columns.Add(colonne)
            Next
        End Sub
    End Class
End Class

Namespace SijilDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table of Sijil.mdb, opened through Module1's connect() as the forms do.
    ''' </summary>
    Public Class SijilDataSetTableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly table As String
        ''' <summary>
        ''' When this is True, as by default, Fill empties the table first, so each Fill replaces
        ''' the rows. Set it to False and repeated fills append.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal table As String)
            Me.table = table
        End Sub

        ''' <summary>
        ''' Each call reconnects through connect() and builds a new adapter on "select * from" plus
        ''' the table's name. Fill and Update therefore each get their own adapter, and both read
        ''' every column.
        ''' </summary>
        Private Function Adapter() As OleDbDataAdapter
            connect()
            Return New OleDbDataAdapter(New OleDbCommand("select * from " & table, cnx))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' Returns the number of rows that Fill added to dataTable.
            Return Adapter().Fill(dataTable)
        End Function

        ' Writes the rows that were added, changed and deleted.
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim dta As OleDbDataAdapter = Adapter()
            ' cmdb is not read again, but creating it registers it with dta. dta.Update then gets
            ' its INSERT, UPDATE and DELETE statements from it. Without the builder, rows that
            ' need those commands would make Update fail.
            Dim cmdb As New OleDbCommandBuilder(dta)
            Return dta.Update(dataTable)
        End Function
    End Class

    Public Class SijilTableAdapter
        Inherits SijilDataSetTableAdapter

        Public Sub New()
            MyBase.New("Sijil")
        End Sub
    End Class

    Public Class TmpSijilTableAdapter
        Inherits SijilDataSetTableAdapter

        Public Sub New()
            MyBase.New("TmpSijil")
        End Sub
    End Class

    ' The manager names these two; the forms give them no adapter.
    Public Class BureauTableAdapter
        Inherits System.ComponentModel.Component
    End Class

    ''' <summary>
    ''' Like BureauTableAdapter, this has no members. The manager only holds it, and UpdateAll never
    ''' writes through it.
    ''' </summary>
    Public Class ClientTableAdapter
        Inherits System.ComponentModel.Component
    End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property SijilTableAdapter As SijilTableAdapter
        Public Property TmpSijilTableAdapter As TmpSijilTableAdapter
        Public Property BureauTableAdapter As BureauTableAdapter
        Public Property ClientTableAdapter As ClientTableAdapter

        ''' <summary>
        ''' Writes Sijil first, then TmpSijil, and skips either one whose adapter is Nothing.
        ''' Returns the total rows written: 3 changed in Sijil and none in TmpSijil give 3.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As SijilDataSet) As Integer
            Dim n As Integer = 0
            If SijilTableAdapter IsNot Nothing Then n += SijilTableAdapter.Update(dataSet.Sijil)
            If TmpSijilTableAdapter IsNot Nothing Then n += TmpSijilTableAdapter.Update(dataSet.TmpSijil)
            Return n
        End Function
    End Class
End Namespace
