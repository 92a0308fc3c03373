<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaPayCodesExtended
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaPayCodesExtended))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.dgvZalvaRex = New System.Windows.Forms.DataGridView()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblInstructions = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.colIdx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpPayType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPayTypeExtension = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPayCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvZalvaRex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(509, 496)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(83, 28)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'dgvZalvaRex
        '
        Me.dgvZalvaRex.AllowUserToAddRows = False
        Me.dgvZalvaRex.AllowUserToDeleteRows = False
        Me.dgvZalvaRex.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZalvaRex.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIdx, Me.coltpPayType, Me.colPayTypeExtension, Me.colPayCode})
        Me.dgvZalvaRex.Location = New System.Drawing.Point(15, 207)
        Me.dgvZalvaRex.Name = "dgvZalvaRex"
        Me.dgvZalvaRex.RowHeadersVisible = False
        Me.dgvZalvaRex.Size = New System.Drawing.Size(607, 283)
        Me.dgvZalvaRex.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(403, 496)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(83, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.Location = New System.Drawing.Point(12, 14)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(580, 35)
        Me.lblInstructions.TabIndex = 16
        Me.lblInstructions.Text = "Each Pay Type in ZalvaRex has 12 pay codes that can be matched up with a pay cod" & _
            "e in Quickbooks.  Enter the name of Quickbooks pay code in the right column." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(541, 80)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(604, 126)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Notes:"
        '
        'colIdx
        '
        Me.colIdx.FillWeight = 300.0!
        Me.colIdx.HeaderText = "Idx"
        Me.colIdx.Name = "colIdx"
        Me.colIdx.Visible = False
        '
        'coltpPayType
        '
        Me.coltpPayType.HeaderText = "ZalvaRex Pay Type"
        Me.coltpPayType.Name = "coltpPayType"
        Me.coltpPayType.ReadOnly = True
        Me.coltpPayType.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.coltpPayType.Width = 200
        '
        'colPayTypeExtension
        '
        Me.colPayTypeExtension.HeaderText = "ZalvaRex Pay Type Extension"
        Me.colPayTypeExtension.Name = "colPayTypeExtension"
        Me.colPayTypeExtension.ReadOnly = True
        Me.colPayTypeExtension.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colPayTypeExtension.Width = 150
        '
        'colPayCode
        '
        Me.colPayCode.HeaderText = "Quickbooks Pay Code (Payroll Item)"
        Me.colPayCode.Name = "colPayCode"
        Me.colPayCode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colPayCode.Width = 250
        '
        'DiaPayCodesExtended
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(631, 536)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.dgvZalvaRex)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaPayCodesExtended"
        Me.ShowInTaskbar = False
        Me.Text = "ZalvaRex/Quickbooks Pay Code Matching"
        CType(Me.dgvZalvaRex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents dgvZalvaRex As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents colIdx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltpPayType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPayTypeExtension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPayCode As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
