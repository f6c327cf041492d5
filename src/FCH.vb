''' <summary>
''' Fiche Clients Habituels: FPrnt's report over the register entries of the regular clients, whose
''' CIN stands in more than one entry.
''' </summary>
Public Class FCH
    Inherits FPrnt

    ' Runs before FPrnt_Load, which fills the report from TmpSijil.
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        RemplirTmpSijil("> 1")
        MyBase.OnLoad(e)
    End Sub
End Class
