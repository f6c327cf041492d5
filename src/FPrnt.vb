Public Class FPrnt

    Private Sub FPrnt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TmpSijilTableAdapter1.Fill(Me.SijilDataSet1.TmpSijil)

        ' Refresh only after Fill, or the report renders an empty table.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub TmpSijilBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Commit the pending row edit so UpdateAll writes it.
        Me.TmpSijilBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SijilDataSet1)

    End Sub

    ''' <summary>
    ''' Empties TmpSijil, then copies into it the register entries of the clients whose CIN, not
    ''' empty, stands in a number of entries that fits nombre, for example "> 1". FCH and FCO call
    ''' it before this form's Load shows TmpSijil.
    ''' </summary>
    Protected Sub RemplirTmpSijil(ByVal nombre As String)
        connect()
        cmd1 = New OleDb.OleDbCommand("delete from TmpSijil", cnx)
        cmd1.ExecuteNonQuery()
        sql = "insert into TmpSijil select * from Sijil where CIN in (select CIN from Sijil where CIN <> '' group by CIN having count(*) " & nombre & ")"
        cmd1 = New OleDb.OleDbCommand(sql, cnx)
        cmd1.ExecuteNonQuery()
    End Sub

End Class
