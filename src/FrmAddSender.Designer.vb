<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAddSender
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
        Me.dgvSenders = New System.Windows.Forms.DataGridView()
        Me.ColSenderName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColActive = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColDefault = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        '
        'dgvSenders
        '
        Me.dgvSenders.AllowUserToAddRows = False
        Me.dgvSenders.AllowUserToDeleteRows = False
        Me.dgvSenders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColSenderName, Me.ColActive, Me.ColDefault})
        Me.dgvSenders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSenders.Name = "dgvSenders"
        Me.dgvSenders.ReadOnly = True
        '
        'ColSenderName
        '
        Me.ColSenderName.HeaderText = "اسم المرسل"
        Me.ColSenderName.Name = "ColSenderName"
        Me.ColSenderName.Width = 200
        '
        'ColActive
        '
        Me.ColActive.HeaderText = "مفعل"
        Me.ColActive.Name = "ColActive"
        '
        'ColDefault
        '
        Me.ColDefault.HeaderText = "الافتراضى"
        Me.ColDefault.Name = "ColDefault"
        '
        'FrmAddSender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 260)
        Me.SuspendLayout()
        Me.Controls.Add(Me.dgvSenders)
        Me.Name = "FrmAddSender"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "أسماء المرسلين"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents dgvSenders As System.Windows.Forms.DataGridView
    Friend WithEvents ColSenderName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColActive As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColDefault As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
