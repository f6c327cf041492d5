<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmenu
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fmenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.تسجيلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معاينةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.فيالسجلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.فيالارشيفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FicheClientsHabituelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FicheClientsOccasionnelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إغلاقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تسجيلToolStripMenuItem, Me.معاينةToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.إغلاقToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(1924, 35)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'تسجيلToolStripMenuItem
        '
        Me.تسجيلToolStripMenuItem.Name = "تسجيلToolStripMenuItem"
        Me.تسجيلToolStripMenuItem.Size = New System.Drawing.Size(74, 29)
        Me.تسجيلToolStripMenuItem.Text = "تسجيل"
        '
        'معاينةToolStripMenuItem
        '
        Me.معاينةToolStripMenuItem.Name = "معاينةToolStripMenuItem"
        Me.معاينةToolStripMenuItem.Size = New System.Drawing.Size(72, 29)
        Me.معاينةToolStripMenuItem.Text = "معاينة"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.فيالسجلToolStripMenuItem, Me.فيالارشيفToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(58, 29)
        Me.ToolStripMenuItem1.Text = "بحث"
        '
        'فيالسجلToolStripMenuItem
        '
        Me.فيالسجلToolStripMenuItem.Name = "فيالسجلToolStripMenuItem"
        Me.فيالسجلToolStripMenuItem.Size = New System.Drawing.Size(174, 30)
        Me.فيالسجلToolStripMenuItem.Text = "في السجل"
        '
        'فيالارشيفToolStripMenuItem
        '
        Me.فيالارشيفToolStripMenuItem.Name = "فيالارشيفToolStripMenuItem"
        Me.فيالارشيفToolStripMenuItem.Size = New System.Drawing.Size(174, 30)
        Me.فيالارشيفToolStripMenuItem.Text = "في الارشيف"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(91, 29)
        Me.ToolStripMenuItem2.Text = "الصندوق"
        Me.ToolStripMenuItem2.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FicheClientsHabituelsToolStripMenuItem, Me.FicheClientsOccasionnelsToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(70, 29)
        Me.ToolStripMenuItem3.Text = "طباعة"
        '
        'FicheClientsHabituelsToolStripMenuItem
        '
        Me.FicheClientsHabituelsToolStripMenuItem.Name = "FicheClientsHabituelsToolStripMenuItem"
        Me.FicheClientsHabituelsToolStripMenuItem.Size = New System.Drawing.Size(289, 30)
        Me.FicheClientsHabituelsToolStripMenuItem.Text = "Fiche Clients Habituels"
        '
        'FicheClientsOccasionnelsToolStripMenuItem
        '
        Me.FicheClientsOccasionnelsToolStripMenuItem.Name = "FicheClientsOccasionnelsToolStripMenuItem"
        Me.FicheClientsOccasionnelsToolStripMenuItem.Size = New System.Drawing.Size(289, 30)
        Me.FicheClientsOccasionnelsToolStripMenuItem.Text = "Fiche Clients Occasionnels"
        '
        'إغلاقToolStripMenuItem
        '
        Me.إغلاقToolStripMenuItem.Name = "إغلاقToolStripMenuItem"
        Me.إغلاقToolStripMenuItem.Size = New System.Drawing.Size(65, 29)
        Me.إغلاقToolStripMenuItem.Text = "إغلاق"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Algerian", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Olive
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 63)
        Me.Label1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(381, 292)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1248, 775)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(279, 1015)
        Me.Panel1.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(279, 35)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1645, 137)
        Me.Panel2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Verdana", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(584, 192)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 53)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Label2"
        '
        'Fmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1924, 1050)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Fmenu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents تسجيلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents معاينةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إغلاقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents فيالسجلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents فيالارشيفToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FicheClientsHabituelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FicheClientsOccasionnelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
