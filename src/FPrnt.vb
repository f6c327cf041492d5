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

End Class
