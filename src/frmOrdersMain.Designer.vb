<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdersMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrdersMain))
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFind = New System.Windows.Forms.Button
        Me.cmbFind = New System.Windows.Forms.ComboBox
        Me.radOpenInvoices = New System.Windows.Forms.RadioButton
        Me.radClosedInvoices = New System.Windows.Forms.RadioButton
        Me.btnClose = New System.Windows.Forms.Button
        Me.chkViewRemoved = New System.Windows.Forms.CheckBox
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 106)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(112, 41)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(12, 59)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(112, 41)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(112, 41)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(130, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(358, 476)
        Me.DataGridView1.TabIndex = 121
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 311)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 124
        Me.Label1.Visible = False
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(12, 423)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(112, 41)
        Me.btnFind.TabIndex = 9
        Me.btnFind.Text = "Find"
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFind.UseVisualStyleBackColor = True
        Me.btnFind.Visible = False
        '
        'cmbFind
        '
        Me.cmbFind.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFind.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbFind.FormattingEnabled = True
        Me.cmbFind.Location = New System.Drawing.Point(12, 396)
        Me.cmbFind.Name = "cmbFind"
        Me.cmbFind.Size = New System.Drawing.Size(112, 21)
        Me.cmbFind.TabIndex = 8
        Me.cmbFind.Visible = False
        '
        'radOpenInvoices
        '
        Me.radOpenInvoices.AutoSize = True
        Me.radOpenInvoices.BackColor = System.Drawing.Color.Transparent
        Me.radOpenInvoices.Checked = True
        Me.radOpenInvoices.ForeColor = System.Drawing.Color.White
        Me.radOpenInvoices.Location = New System.Drawing.Point(12, 178)
        Me.radOpenInvoices.Name = "radOpenInvoices"
        Me.radOpenInvoices.Size = New System.Drawing.Size(94, 17)
        Me.radOpenInvoices.TabIndex = 3
        Me.radOpenInvoices.TabStop = True
        Me.radOpenInvoices.Text = "Open Invoices"
        Me.radOpenInvoices.UseVisualStyleBackColor = False
        '
        'radClosedInvoices
        '
        Me.radClosedInvoices.AutoSize = True
        Me.radClosedInvoices.BackColor = System.Drawing.Color.Transparent
        Me.radClosedInvoices.ForeColor = System.Drawing.Color.White
        Me.radClosedInvoices.Location = New System.Drawing.Point(12, 201)
        Me.radClosedInvoices.Name = "radClosedInvoices"
        Me.radClosedInvoices.Size = New System.Drawing.Size(100, 17)
        Me.radClosedInvoices.TabIndex = 4
        Me.radClosedInvoices.Text = "Closed Invoices"
        Me.radClosedInvoices.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Image = Global.Restoration_Helper.My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 224)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkViewRemoved
        '
        Me.chkViewRemoved.AutoSize = True
        Me.chkViewRemoved.BackColor = System.Drawing.Color.Transparent
        Me.chkViewRemoved.ForeColor = System.Drawing.Color.White
        Me.chkViewRemoved.Location = New System.Drawing.Point(15, 334)
        Me.chkViewRemoved.Name = "chkViewRemoved"
        Me.chkViewRemoved.Size = New System.Drawing.Size(98, 17)
        Me.chkViewRemoved.TabIndex = 6
        Me.chkViewRemoved.Text = "View Removed"
        Me.chkViewRemoved.UseVisualStyleBackColor = False
        Me.chkViewRemoved.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(12, 349)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(112, 41)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmOrdersMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.Restoration_Helper.My.Resources.Resources.background1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(500, 500)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.chkViewRemoved)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.radClosedInvoices)
        Me.Controls.Add(Me.radOpenInvoices)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.cmbFind)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOrdersMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OrdersMain"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cmbFind As System.Windows.Forms.ComboBox
    Friend WithEvents radOpenInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents radClosedInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkViewRemoved As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
