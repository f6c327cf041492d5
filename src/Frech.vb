Imports System.Data.OleDb
Public Class FRech

    ''' <summary>
    ''' Closes the current-year connection cnx and resets sql, conn and conn1. It does not touch
    ''' cnx1, which the archive and chosen-year searches below query through.
    ''' </summary>
    Public Sub deconnect1()
        cnx.Close()
        sql = ""
        conn = Nothing
        conn1 = Nothing
    End Sub

    Public Sub xx()

    End Sub

    ''' <summary>
    ''' Searches sales and then purchases by a client-name prefix typed in Text1. It looks first in
    ''' the current-year data behind connectG, then in each of the five previous yearly archives.
    ''' Each match goes into List1 as one formatted line, and its fields go into ListBox1–5, so
    ''' entry k of every ListBox describes the same row. Every block reuses the shared dts1, cmd1,
    ''' dta1 and dtt1, overwriting what the block before it left.
    ''' </summary>
    Public Sub rechCN()
        ' Any statement that throws is skipped and execution resumes at the next one, so errors
        ' from connections, queries or row values are never shown to the user.
        On Error Resume Next
        connectG()
        ' Only sales rows with a non-empty CNI are loaded; rows whose CNI is NULL drop out too,
        ' since the comparison is not true for NULL. All name filtering happens in the loop below.
        sql = "select * from Vente where CNI <> '' "
        ' dts1 is shared by every query in this form, so its rows are cleared before each Fill;
        ' otherwise the rows of the previous query would be added to the same table and scanned
        ' again.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")

        Dim c, i As Integer
        c = dtt1.Rows.Count
        i = 0
        Dim xsearch As String
        xsearch = ""
        ' xsearch only decides whether anything was typed; the comparison in the loop reads
        ' Text1.Text directly.
        xsearch = UCase(Text1.Text)
        ' Results are cleared only here. This block must run before the earlier-year and Achat
        ' blocks, which only append. It clears even when the current year has no Vente rows.
        If xsearch <> "" Then
            List1.Items.Clear()
            ' With these three header lines in place, the match in row k of ListBox1–5 is entry k
            ' + 3 of List1.
            List1.Items.Add("Nom et Prénom + Num Bordereau  +  Date  +  Montant en DH")
            List1.Items.Add("----------------------------------------------------------------------------------------")
            List1.Items.Add("  ")
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ListBox3.Items.Clear()
            ListBox4.Items.Clear()
            ListBox5.Items.Clear()
            rownum = 0
            For i = 0 To c - 1
                ' Case-insensitive prefix match: Mid takes as many leading characters of Client as
                ' Text1 holds, then both sides are trimmed and upper-cased. For input "ben" (3
                ' characters), Client "Benali" gives "Ben", which becomes "BEN" and matches, while
                ' "Aben" gives "Abe" and does not.
                If Trim(UCase(Mid(dtt1.Rows(i).Item("Client"), 1, Len(Text1.Text)))) = Trim(UCase(Text1.Text)) Then
                    List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                    ListBox1.Items.Add(dtt1.Rows(i).Item("CNI"))
                    ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                    ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                    ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                    ' The "00.00" pattern pads to at least two integer digits and rounds to two
                    ' decimals, so 5.5 shows as 05.50 and 1234.567 as 1234.57.
                    ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                End If
            Next
        End If
        ' Autre annee 
        Dim xdan, yde As Integer
        xdan = 1
        yde = 0
        ' Each pass opens one earlier year through connectArchive, most recent year first; matches
        ' from every year found are appended after the current-year matches.
        For xdan = 1 To 5
            ' If the current year is Y, this reads Y-1 down to Y-5. The current year itself comes
            ' from connectG above.
            yde = Year(Today) - xdan
            connectArchive(yde)
            ' trouve is read right after connectArchive. Only years for which it is True are queried;
            ' the others are skipped silently.
            If trouve = True Then
                sql = "select * from Vente where CNI <> '' "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                ' The archive query runs on cnx1, the connection used after connectArchive, not on
                ' cnx.
                cmd1.Connection = cnx1
                dta1.Fill(dts1, "Vente")
                dtt1 = dts1.Tables("Vente")

                c = dtt1.Rows.Count
                i = 0
                xsearch = ""
                xsearch = UCase(Text1.Text)
                ' Unlike the current-year block, this one also requires at least one row and never
                ' clears the lists, so it can only add to them.
                If (xsearch <> "") And (c > 0) Then
                    rownum = 0
                    For i = 0 To c - 1
                        If Trim(UCase(Mid(dtt1.Rows(i).Item("Client"), 1, Len(Text1.Text)))) = Trim(UCase(Text1.Text)) Then
                            List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                            ListBox1.Items.Add(dtt1.Rows(i).Item("CNI"))
                            ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                            ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                            ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                            ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                        End If
             
                    Next
                End If
            End If
        Next
        ' ACHAT 
        sql = "select * from Achat where Autorite <> '' "
        ' Purchases are filtered on a non-empty Autorite rather than CNI, but they are still
        ' matched on the Client name below.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        ' Unlike RechCC, connectG is not called again before this query. It runs on whatever cnx
        ' holds after the five connectArchive calls.
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")

        c = dtt1.Rows.Count
        i = 0
        xsearch = ""
        xsearch = UCase(Text1.Text)
        If (xsearch <> "") And (c > 0) Then
            rownum = 0

            For i = 0 To c - 1
                If Trim(UCase(Mid(dtt1.Rows(i).Item("Client"), 1, Len(Text1.Text)))) = Trim(UCase(Text1.Text)) Then
                    List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                    ' For purchases, ListBox1 receives the Autorite value in the column where
                    ' sales put the CNI.
                    ListBox1.Items.Add(dtt1.Rows(i).Item("Autorite"))
                    ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                    ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                    ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                    ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                End If
            Next
        End If
        ' Autre annee 

        xdan = 1
        yde = 0
        ' The same five archive years are visited again for purchases; connectArchive is called
        ' anew for each year rather than reusing the connection left by the sales pass.
        For xdan = 1 To 5
            yde = Year(Today) - xdan
            connectArchive(yde)
            If trouve = True Then
                sql = "select * from Achat where Autorite <> '' "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx1
                dta1.Fill(dts1, "Achat")
                dtt1 = dts1.Tables("Achat")

                c = dtt1.Rows.Count
                i = 0
                xsearch = ""
                xsearch = UCase(Text1.Text)
                If (xsearch <> "") And (c > 0) Then
                    rownum = 0
                    For i = 0 To c - 1
                        If Trim(UCase(Mid(dtt1.Rows(i).Item("Client"), 1, Len(Text1.Text)))) = Trim(UCase(Text1.Text)) Then
                            List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                            ListBox1.Items.Add(dtt1.Rows(i).Item("Autorite"))
                            ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                            ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                            ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                            ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                        End If
             
                    Next
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Runs the same search as rechCN, keyed on the identity text in TextBox1: sales rows match on
    ''' a CNI prefix and purchase rows on an Autorite prefix. It searches the current year first,
    ''' then the five previous archives, with sales before purchases. Each List1 line starts with
    ''' the matched CNI or Autorite value.
    ''' </summary>
    Public Sub RechCC()
        On Error Resume Next

        ' connectG supplies cnx for the current-year sales query; it is called again before the
        ' purchase query further down.
        connectG()
        sql = "select * from Vente where CNI <> '' "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")

        Dim c, i As Integer
        c = dtt1.Rows.Count
        i = 0
        ' xCIN is not declared in this method; besides the emptiness test, it is left holding the
        ' upper-cased text of TextBox1.
        xCIN = ""
        xCIN = UCase(TextBox1.Text)
        If xCIN <> "" Then
            List1.Items.Clear()
            List1.Items.Add("CIN  +  Nom et Prénom + Num Bordereau  +  Date  +  Montant en DH")
            List1.Items.Add("----------------------------------------------------------------------------------------")
            List1.Items.Add("  ")
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ListBox3.Items.Clear()
            ListBox4.Items.Clear()
            ListBox5.Items.Clear()
            rownum = 0
            For i = 0 To c - 1
                ' Prefix match on CNI with the same Mid/Trim/UCase scheme as the name search, so
                ' "ab1" matches any CNI beginning with "AB1" in any case.
                If Trim(UCase(Mid(dtt1.Rows(i).Item("CNI"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                    ' Here the ListBoxes are filled before the List1 line, the reverse of the
                    ' archive block; the order within one row does not change the index alignment
                    ' between the lists.
                    ListBox1.Items.Add(dtt1.Rows(i).Item("CNI"))
                    ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                    ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                    ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                    ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                    List1.Items.Add(dtt1.Rows(i).Item("CNI") & "  " & Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                End If
             
            Next
        End If
        ' autre annee 

        Dim xdana, yyde As Integer
        xdana = 1
        yyde = 0
        For xdana = 1 To 5
            yyde = Year(Today) - xdana
            connectArchive(yyde)
            If trouve = True Then
                sql = "select * from Vente where CNI <> '' "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx1
                dta1.Fill(dts1, "Vente")
                dtt1 = dts1.Tables("Vente")

                c = dtt1.Rows.Count
                i = 0
                xCIN = ""
                xCIN = UCase(TextBox1.Text)
                If (xCIN <> "") And (c > 0) Then
                    rownum = 0
                    For i = 0 To c - 1
                        If Trim(UCase(Mid(dtt1.Rows(i).Item("CNI"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                            List1.Items.Add(dtt1.Rows(i).Item("CNI") & "  " & Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                            ListBox1.Items.Add(dtt1.Rows(i).Item("CNI"))
                            ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                            ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                            ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                            ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                        End If
             
                    Next
                End If
            End If
        Next
        ' ACHAT 
        connectG()
        ' Because connectG ran again just above, this query goes back to the current-year
        ' connection after the archive loop.
        sql = "select * from Achat where Autorite <> '' "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")

        c = dtt1.Rows.Count
        i = 0
        xCIN = ""
        xCIN = UCase(TextBox1.Text)
        If (xCIN <> "") And (c > 0) Then
            rownum = 0

            For i = 0 To c - 1
                ' Purchases are matched on the leading characters of Autorite, not CNI.
                If Trim(UCase(Mid(dtt1.Rows(i).Item("Autorite"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                    ListBox1.Items.Add(dtt1.Rows(i).Item("Autorite"))
                    ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                    ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                    ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                    ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                    List1.Items.Add(dtt1.Rows(i).Item("Autorite") & "  " & Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                End If
             
            Next
        End If
        ' autre annee 

        xdana = 1
        yyde = 0
        For xdana = 1 To 5
            yyde = Year(Today) - xdana
            ' Each year is searched for purchases only if trouve is True right after its
            ' connectArchive call.
            connectArchive(yyde)
            If trouve = True Then
                sql = "select * from Achat where Autorite <> '' "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx1
                dta1.Fill(dts1, "Achat")
                dtt1 = dts1.Tables("Achat")

                c = dtt1.Rows.Count
                i = 0
                xCIN = ""
                xCIN = UCase(TextBox1.Text)
                If (xCIN <> "") And (c > 0) Then
                    rownum = 0
                    For i = 0 To c - 1
                        If Trim(UCase(Mid(dtt1.Rows(i).Item("Autorite"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                            List1.Items.Add(dtt1.Rows(i).Item("Autorite") & "  " & Trim(dtt1.Rows(i).Item("Client")) & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                            ListBox1.Items.Add(dtt1.Rows(i).Item("Autorite"))
                            ListBox2.Items.Add(dtt1.Rows(i).Item("Client"))
                            ListBox3.Items.Add(dtt1.Rows(i).Item("DateO"))
                            ListBox4.Items.Add(dtt1.Rows(i).Item("NumBT"))
                            ListBox5.Items.Add(Format(dtt1.Rows(i).Item("ContreValDH"), "00.00"))
                        End If
            
                    Next
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Searches only current-year sales, opened with connect() rather than connectG, and writes
    ''' only to List1. ListBox1–5 keep whatever an earlier search put there.
    ''' </summary>
    Public Sub xxCIN()
        ' Pour l'année actuelle 
        'Pour  vente 
        connect()
        ' This method has no error handler, so a failing connection, query or row value raises an
        ' exception to the caller instead of being skipped.
        sql = "select * from Vente where CNI <> '' "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")

        Dim c, i As Integer
        c = dtt1.Rows.Count
        i = 0
        Dim xsearch As String
        xsearch = ""
        xsearch = UCase(TextBox1.Text)
        ' List1 is cleared only when text was typed and at least one row came back; otherwise its
        ' previous contents stay.
        If (xsearch <> "") And (c > 0) Then
            List1.Items.Clear()
            List1.Items.Add("Nom et Prénom + CIN + Num Bordereau  +  Date  +  Montant en DH")
            List1.Items.Add("----------------------------------------------------------------------------------------")
            List1.Items.Add("  ")
            rownum = 0
            For i = 0 To c - 1
                If Trim(UCase(Mid(dtt1.Rows(i).Item("CNI"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                    ' Each line shows the CNI twice: trimmed at the start, and again after the
                    ' "CIN" label.
                    List1.Items.Add(Trim(dtt1.Rows(i).Item("CNI")) & "  " & Trim(dtt1.Rows(i).Item("Client")) & "  CIN  " & dtt1.Rows(i).Item("CNI") & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Searches one chosen year, taken from Tan, for sales and then purchases whose CNI starts with
    ''' the text in TextBox1, writing only to List1.
    ''' </summary>
    Public Sub yyCIN()
        ' Val reads the leading number in Tan, so "2015" gives 2015 and an empty or non-numeric
        ' box gives 0; that value is passed to connectAncien.
        xan = Val(Tan.Text)
        connectAncien(xan)
        ' Both queries run on cnx1, and only when trouve is True; otherwise List1 is left as it
        ' was.
        If trouve = True Then
            'Pour  vente 

            sql = "select * from Vente where CNI <> '' "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")

            Dim c, i As Integer
            c = dtt1.Rows.Count
            i = 0
            xCIN = ""
            xCIN = UCase(TextBox1.Text)
            If (xCIN <> "") And (c > 0) Then
                List1.Items.Clear()
                List1.Items.Add("Nom et Prénom + CIN + Num Bordereau  +  Date  +  Montant en DH")
                List1.Items.Add("----------------------------------------------------------------------------------------")
                List1.Items.Add("  ")
                rownum = 0
                For i = 0 To c - 1
                    If Trim(UCase(Mid(dtt1.Rows(i).Item("CNI"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                        List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  CIN  " & dtt1.Rows(i).Item("CNI") & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                    End If
                Next
            End If

            ' The purchase rows are filled into dts1 under the table name "Vente", so dtt1 is read
            ' from that table; since dts1 was cleared just before, it holds only purchase rows at
            ' this point.
            sql = "select * from Achat where CNI <> '' "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")

            c = dtt1.Rows.Count
            i = 0
            xCIN = ""
            xCIN = UCase(TextBox1.Text)
            ' Purchase matches are appended without clearing, so if the sales step did not clear
            ' List1 (empty box or no sales rows), they follow whatever List1 already held.
            If (xCIN <> "") And (c > 0) Then
                rownum = 0

                For i = 0 To c - 1
                    If Trim(UCase(Mid(dtt1.Rows(i).Item("CNI"), 1, Len(TextBox1.Text)))) = Trim(UCase(TextBox1.Text)) Then
                        List1.Items.Add(Trim(dtt1.Rows(i).Item("Client")) & "  CIN  " & dtt1.Rows(i).Item("CNI") & "  Num  " & dtt1.Rows(i).Item("Numborderau") & "  Le:  " & dtt1.Rows(i).Item("DateO") & "  Montant:  " & dtt1.Rows(i).Item("ContreValDH"))
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches the sales of the year in Tan by a client-name prefix from Text1 and writes matching
    ''' lines to List1 only.
    ''' </summary>
    Public Sub yy()
        xan = Val(Tan.Text)
        connectAncien(xan)
        If trouve = True Then
            ' Pour la vente 
            sql = "select * from Vente  where CNI <> '' "
            ' This method uses the second set of shared objects (dts, cmd, dta, dtt), so dtt1 from
            ' the other searches is left unchanged.
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx1
            dta.Fill(dts, "Vente")
            dtt = dts.Tables("Vente")

            Dim c, i As Integer
            c = dtt.Rows.Count
            xnom = ""
            xnom = UCase(Text1.Text)
            ' As in yyCIN, List1 is cleared and given its header only when text was typed and the
            ' year has sales rows.
            If (xnom <> "") And (c > 0) Then
                List1.Items.Clear()
                List1.Items.Add("Nom et Prénom + Num Bordereau  +  Date  +  Montant en DH")
                List1.Items.Add("----------------------------------------------------------------------------------------")
                List1.Items.Add("  ")
                rownum = 0
                For i = 0 To c - 1
                    If Trim(UCase(Mid(dtt.Rows(i).Item("Client"), 1, Len(Text1.Text)))) = Trim(UCase(Text1.Text)) Then
                        List1.Items.Add(Trim(dtt.Rows(i).Item("Client")) & "  Num  " & dtt.Rows(i).Item("Numborderau") & "  Le:  " & dtt.Rows(i).Item("DateO") & "  Montant:  " & dtt.Rows(i).Item("ContreValDH"))
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs every time the form becomes active, not once: RB3 is checked again, replacing any other
    ''' radio choice, and connect() is called again.
    ''' </summary>
    Private Sub FRech_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RB3.Checked = True
        connect()
    End Sub

    Private Sub FRech_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CB1.Items.Clear()
        Dim x As Integer
        ' CB1 gets the integers 2012 through 2100, 89 entries. They are stored as Integer objects,
        ' so SelectedItem returns a number rather than a string.
        For x = 2012 To 2100
            CB1.Items.Add(x)
        Next

    End Sub

    ''' <summary>
    ''' When Text1 is emptied only List1 is cleared. ListBox1–5 keep the rows of the last search,
    ''' because rechCN, which clears them, does not run.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        If Text1.Text = "" Then
            List1.Items.Clear()
        Else
            List1.Items.Clear()
            ' rechCN runs on every change to the text and re-reads the current year plus all five
            ' archives each time.
            rechCN()
        End If
    End Sub

    ''' <summary>
    ''' KeyPress is raised before the key changes the text, so this RechCC call searches with the
    ''' text as it was before the keystroke. For a key that edits the text, TextChanged then runs
    ''' the search again with the new value.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        List1.Items.Clear()
        RechCC()
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


        ' As with Text1, an empty box clears List1 only and leaves ListBox1–5 filled.
        If TextBox1.Text = "" Then
            List1.Items.Clear()
        Else
            List1.Items.Clear()
            RechCC()
        End If

    End Sub

    Private Sub RB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.CheckedChanged
    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged

    End Sub

    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Each of the three CB1 handlers copies the choice into Tan, and Tan_TextChanged then turns it
    ''' into xannée.
    ''' </summary>
    Private Sub CB1_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB1.ClientSizeChanged
        Tan.Text = CB1.Text
    End Sub

    Private Sub CB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.SelectedIndexChanged
        ' SelectedItem is an Integer added in FRech_Load and is converted to text on assignment.
        Tan.Text = CB1.SelectedItem
    End Sub

    Private Sub CB1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.SelectedValueChanged
        Tan.Text = CB1.Text
    End Sub

    Private Sub Tan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tan.TextChanged
        ' Val gives 0 when Tan is empty or not numeric, so xannée is then 0.
        xannée = Val(Tan.Text)
    End Sub

    ''' <summary>
    ''' CB1 is enabled only when trouve is True. connectAncien doesn't set it, so it holds the last
    ''' connectArchive's answer. Nothing here disables CB1 again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        connectAncien(Val(Tan.Text))
        If trouve = True Then CB1.Enabled = True
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' ListBox1 and ListBox2 drive the selection of the other lists by index. This relies on
        ' all five lists being filled together with the same number of rows. An index of -1 clears
        ' the selection in the others too. Selecting in ListBox3–5 moves nothing else.
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
        ListBox3.SelectedIndex = ListBox2.SelectedIndex
        ListBox4.SelectedIndex = ListBox2.SelectedIndex
        ListBox5.SelectedIndex = ListBox2.SelectedIndex
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' When ListBox2's index actually changes here, its own handler runs and sets the same
        ' indexes again, so both handlers leave all five lists on one index.
        ListBox2.SelectedIndex = ListBox1.SelectedIndex
        ListBox3.SelectedIndex = ListBox1.SelectedIndex
        ListBox4.SelectedIndex = ListBox1.SelectedIndex
        ListBox5.SelectedIndex = ListBox1.SelectedIndex
    End Sub

End Class
