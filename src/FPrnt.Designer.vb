<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FPrnt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.SijilDataSet1 = New Sijil.SijilDataSet()
        Me.TmpSijilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TmpSijilTableAdapter1 = New Sijil.SijilDataSetTableAdapters.TmpSijilTableAdapter()
        Me.TableAdapterManager = New Sijil.SijilDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.SijilDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpSijilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SijilDataSet1
        '
        Me.SijilDataSet1.DataSetName = "SijilDataSet"
        Me.SijilDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TmpSijilBindingSource
        '
        Me.TmpSijilBindingSource.DataMember = "TmpSijil"
        Me.TmpSijilBindingSource.DataSource = Me.SijilDataSet1
        '
        'TmpSijilTableAdapter1
        '
        Me.TmpSijilTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BureauTableAdapter = Nothing
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.SijilTableAdapter = Nothing
        Me.TableAdapterManager.TmpSijilTableAdapter = Me.TmpSijilTableAdapter1
        Me.TableAdapterManager.UpdateOrder = Sijil.SijilDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.TmpSijilBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sijil.RPrInt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 561)
        Me.ReportViewer1.TabIndex = 2
        '
        'FPrnt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 561)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FPrnt"
        Me.Text = "FPrnt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SijilDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpSijilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SijilDataSet As Sijil.SijilDataSet
    Friend WithEvents TmpSijilTableAdapter As Sijil.SijilDataSetTableAdapters.TmpSijilTableAdapter
    Friend WithEvents SijilDataSet1 As Sijil.SijilDataSet
    Friend WithEvents TmpSijilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TmpSijilTableAdapter1 As Sijil.SijilDataSetTableAdapters.TmpSijilTableAdapter
    Friend WithEvents TableAdapterManager As Sijil.SijilDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
