<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptWorkOrder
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptWorkOrder))
        Me.rptRepairOrderAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalvaTorDataSet = New Restoration_Helper.CalvaTorDataSet
        Me.btnClose = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptRepairOrderAllTableAdapter = New Restoration_Helper.CalvaTorDataSetTableAdapters.rptRepairOrderAllTableAdapter
        CType(Me.rptRepairOrderAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalvaTorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptRepairOrderAllBindingSource
        '
        Me.rptRepairOrderAllBindingSource.DataMember = "rptRepairOrderAll"
        Me.rptRepairOrderAllBindingSource.DataSource = Me.CalvaTorDataSet
        '
        'CalvaTorDataSet
        '
        Me.CalvaTorDataSet.DataSetName = "CalvaTorDataSet"
        Me.CalvaTorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 26
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "CalvaTorDataSet_rptRepairOrderAll"
        ReportDataSource1.Value = Me.rptRepairOrderAllBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restoration_Helper.frmRptWorkOrder.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 61)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(620, 230)
        Me.ReportViewer1.TabIndex = 27
        '
        'rptRepairOrderAllTableAdapter
        '
        Me.rptRepairOrderAllTableAdapter.ClearBeforeFill = True
        '
        'frmRptWorkOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(621, 291)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptWorkOrder"
        Me.Text = "Work Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.rptRepairOrderAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalvaTorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptRepairOrderAllBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalvaTorDataSet As Restoration_Helper.CalvaTorDataSet
    Friend WithEvents rptRepairOrderAllTableAdapter As Restoration_Helper.CalvaTorDataSetTableAdapters.rptRepairOrderAllTableAdapter
End Class
