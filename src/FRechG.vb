Imports System.Data.OleDb
''' <summary>
''' Search in this program's own register, the Sijil table of Sijil.mdb, as FRech searches ChangeG's
''' archive: by name in Text1, by CIN in TextBox1.
''' </summary>
Public Class FRechG

    ''' <summary>
    ''' Lists the entries whose colonne starts with texte, by rechCN's rule: case ignored, e.g. "ben"
    ''' matches "BENALI AHMED". An empty texte leaves the list empty.
    ''' </summary>
    Private Sub rech(ByVal colonne As String, ByVal texte As String)
        ListBox1.Items.Clear()
        If texte = "" Then Exit Sub
        connect()
        sql = "select * from Sijil"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Sijil")
        dtt1 = dts1.Tables("Sijil")
        For i = 0 To dtt1.Rows.Count - 1
            If Trim(UCase(Mid(dtt1.Rows(i).Item(colonne) & "", 1, Len(texte)))) = Trim(UCase(texte)) Then
                ListBox1.Items.Add(Trim(dtt1.Rows(i).Item("Nom")) & "  CIN  " & dtt1.Rows(i).Item("CIN") & "  Num  " & dtt1.Rows(i).Item("Ordre") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("Montant"))
            End If
        Next
        dts1.Clear()
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        rech("Nom", Text1.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        rech("CIN", TextBox1.Text)
    End Sub
End Class
