Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The test bench: fresh databases where the program looks for them, beside the running exe
''' (Application.StartupPath, the test host's folder here), and the message boxes that the forms show.
''' </summary>
Public Module Banc

    Public ReadOnly Dossier As String = Application.StartupPath

    Public Function Chemin(ByVal base As String) As String
        Return Path.Combine(Dossier, base)
    End Function

    ''' <summary>Makes base anew from the .sql file, and closes every form the last test left open.</summary>
    Public Sub Nouvelle(ByVal base As String, ByVal script As String)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Sijil.My.MyProject.Forms.Fmenu = Nothing
        If File.Exists(Chemin(base)) Then File.Delete(Chemin(base))
        Directory.CreateDirectory(Path.GetDirectoryName(Chemin(base)))
        Executer(base, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, script)))
    End Sub

    Public Sub Executer(ByVal base As String, ByVal sql As String, ByVal ParamArray valeurs() As Object)
        Using cnx As New SqliteConnection("Data Source=" & Chemin(base)), cmd As SqliteCommand = cnx.CreateCommand()
            cnx.Open()
            cmd.CommandText = sql
            For i = 0 To valeurs.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valeurs(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Lire(ByVal base As String, ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using cnx As New SqliteConnection("Data Source=" & Chemin(base)), dta As New SqliteDataAdapter(sql, cnx)
            dta.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>Runs action and closes the message boxes it shows; returns their texts.</summary>
    Public Function Messages(ByVal action As Action) As List(Of String)
        Dim textes As New List(Of String)
        Using minuterie As New Timer With {.Interval = 50}
            AddHandler minuterie.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name.Contains("MessageBox")).ToList()
                        textes.AddRange(From champ In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                        Where champ.FieldType Is GetType(String) Select CStr(champ.GetValue(f)))
                        f.Close()
                    Next
                End Sub
            minuterie.Start()
            action()
            Application.DoEvents()
        End Using
        Return textes
    End Function

    ''' <summary>Shows f and activates it, as the desktop's window manager does; Xvfb has none.</summary>
    Public Sub Montrer(ByVal f As Form)
        f.Show()
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {EventArgs.Empty})
        Application.DoEvents()
    End Sub
End Module
