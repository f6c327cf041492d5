Imports System.Data.OleDb

Public Class FConsult

    Private Sub FConsult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono a bound grid loses the rows that a Fill brings into an empty table, and adds a
        ' blank one: the grid is unbound while the table fills.
        Me.SijilDataGridView.DataSource = Nothing
        Me.SijilTableAdapter.Fill(Me.SijilDataSet.Sijil)
        Me.SijilDataGridView.DataSource = Me.SijilBindingSource
        ' Mono's grid crashes or adds blank rows from its starred new row: rows come from the navigator's add button.
        Me.SijilDataGridView.AllowUserToAddRows = False

    End Sub

    Private Sub SijilBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SijilBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SijilBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.SijilBindingSource.EndEdit()
        ' Saved first so the reload below sees the user's inserts and deletes before renumbering.
        Me.TableAdapterManager.UpdateAll(Me.SijilDataSet)
        '************modif*************************
        connect()
        sql = "select * from Sijil"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Sijil")
        dtt1 = dts1.Tables("Sijil")
        nbnb = dtt1.Rows.Count
        Dim idd As Integer = 0
        ' Ordre becomes 1..n in the order the query returns rows; e.g. 3 rows give 1, 2, 3 and idd
        ' = 3, or 0 when empty.
        For i = 0 To nbnb - 1 Step 1
            dtt1.Rows(i).Item("Ordre") = i + 1
            idd = i + 1
        Next i
        ' The builder derives the UPDATE from the select, which needs the table's key column.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Sijil")
        '*********************************************
        connect()
        sql = "select * from Bureau"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Bureau")
        dtt1 = dts1.Tables("Bureau")
        nbnb = dtt1.Rows.Count
        ' Only the first Bureau row gets the count; a Bureau left without its row gets it back.
        If nbnb = 0 Then dtt1.Rows.Add(dtt1.NewRow)
        dtt1.Rows(0).Item("NbreS") = idd
        If dtt1.Rows.Count < 0 Then
            dtt1.Rows(0).Item("NbreS") = 0
        End If
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Bureau")
        dts1.Clear()
        '***********************************************
        ' Closed, not hidden: a hidden form gets no Load when shown again, so the next معاينة would show the old rows.
        Me.Close()
    End Sub
End Class
