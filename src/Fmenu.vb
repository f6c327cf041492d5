''' <summary>
''' Main menu form whose items open the program's other forms. On load it sets the shared flag
''' ClientGrt according to whether ChangeG.mdb sits next to the executable. When that file exists,
''' the load step reads the Etablis table through the shared connection objects and shows the first
''' row's NomEtab in Label2. The archive search item reads ClientGrt. The close item calls deconnect
''' before ending the application.
''' </summary>
Public Class Fmenu

    Private Sub تسجيلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تسجيلToolStripMenuItem.Click
        Fajout.Show()
    End Sub

    Private Sub معاينةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معاينةToolStripMenuItem.Click
        FConsult.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    Private Sub Fmenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub Fmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset first, so a missing database leaves the flag False and the archive search stays
        ' refused.
        ClientGrt = False
        Dim k As String = Application.StartupPath & "\ChangeG.mdb"
        Dim f1 As String = ""
        ' Dir returns an empty string when no file matches the path, so the exit below skips all
        ' database work.
        f1 = Dir(k)
        If f1 = "" Then
            Exit Sub
        End If
        ClientGrt = True
        connectG()
        sql = "select * from Etablis "
        ' Clearing before Fill stops rows from an earlier fill of dts1 from piling up in the
        ' Etablis table.
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Etablis")
        dtt1 = dts1.Tables("Etablis")
        ' Needs at least one row, because Rows(0) on an empty Etablis table raises an exception.
        Label2.Text = dtt1.Rows(0).Item("NomEtab")
        ' Empties the dataset again once the name is copied; Label2 keeps its text.
        dts1.Clear()
    End Sub

    Private Sub إغلاقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles إغلاقToolStripMenuItem.Click
        ' deconnect must come first, because End stops the process outright.
        deconnect()
        Application.Exit()
        End
    End Sub

    Private Sub فيالسجلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فيالسجلToolStripMenuItem.Click
        FRechG.Show()
    End Sub

    Private Sub فيالارشيفToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فيالارشيفToolStripMenuItem.Click
        ' ClientGrt is True only when Load found ChangeG.mdb.
        If ClientGrt = True Then
            FRech.Show()
        Else
            MsgBox("Tu n'est pas Client !!!")
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Fcaisse.Show()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub

    Private Sub FicheClientsHabituelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FicheClientsHabituelsToolStripMenuItem.Click
        FCH.Show()
        Exit Sub
        connectG()
        On Error Resume Next
        connectG()
        sql = "select * from Etablis"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Etablis")
        dtt1 = dts1.Tables("Etablis")
    End Sub

    Private Sub FicheClientsOccasionnelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FicheClientsOccasionnelsToolStripMenuItem.Click
        FCO.Show()
    End Sub
End Class
