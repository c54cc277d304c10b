<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myWork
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
        Me.workFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.updateBtn = New System.Windows.Forms.Button()
        Me.deleteEntryBtn = New System.Windows.Forms.Button()
        Me.backBtn = New System.Windows.Forms.Button()
        Me.addEntryBtn = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'workFlowLayoutPanel
        '
        Me.workFlowLayoutPanel.AutoScroll = True
        Me.workFlowLayoutPanel.BackColor = System.Drawing.Color.DarkOrange
        Me.workFlowLayoutPanel.Location = New System.Drawing.Point(271, 245)
        Me.workFlowLayoutPanel.Name = "workFlowLayoutPanel"
        Me.workFlowLayoutPanel.Size = New System.Drawing.Size(1001, 305)
        Me.workFlowLayoutPanel.TabIndex = 52
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(271, 203)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 39)
        Me.Panel1.TabIndex = 54
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.DarkOrange
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Location = New System.Drawing.Point(3, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 21)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "My entry list"
        '
        'updateBtn
        '
        Me.updateBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.updateBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.updateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.updateBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.updateBtn.ForeColor = System.Drawing.Color.White
        Me.updateBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.updateBtn.Location = New System.Drawing.Point(50, 252)
        Me.updateBtn.Name = "updateBtn"
        Me.updateBtn.Size = New System.Drawing.Size(181, 33)
        Me.updateBtn.TabIndex = 51
        Me.updateBtn.Text = "Update entry"
        Me.updateBtn.UseVisualStyleBackColor = False
        '
        'deleteEntryBtn
        '
        Me.deleteEntryBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.deleteEntryBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.deleteEntryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteEntryBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.deleteEntryBtn.ForeColor = System.Drawing.Color.White
        Me.deleteEntryBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deleteEntryBtn.Location = New System.Drawing.Point(50, 300)
        Me.deleteEntryBtn.Name = "deleteEntryBtn"
        Me.deleteEntryBtn.Size = New System.Drawing.Size(181, 33)
        Me.deleteEntryBtn.TabIndex = 31
        Me.deleteEntryBtn.Text = "Delete entry"
        Me.deleteEntryBtn.UseVisualStyleBackColor = False
        '
        'backBtn
        '
        Me.backBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.backBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.backBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.backBtn.ForeColor = System.Drawing.Color.White
        Me.backBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.backBtn.Location = New System.Drawing.Point(50, 349)
        Me.backBtn.Name = "backBtn"
        Me.backBtn.Size = New System.Drawing.Size(181, 33)
        Me.backBtn.TabIndex = 30
        Me.backBtn.Text = "Cancel"
        Me.backBtn.UseVisualStyleBackColor = False
        '
        'addEntryBtn
        '
        Me.addEntryBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.addEntryBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.addEntryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addEntryBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.addEntryBtn.ForeColor = System.Drawing.Color.White
        Me.addEntryBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addEntryBtn.Location = New System.Drawing.Point(50, 203)
        Me.addEntryBtn.Name = "addEntryBtn"
        Me.addEntryBtn.Size = New System.Drawing.Size(181, 33)
        Me.addEntryBtn.TabIndex = 29
        Me.addEntryBtn.Text = "Add entry"
        Me.addEntryBtn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(-17, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1388, 141)
        Me.Panel3.TabIndex = 112
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(61, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(689, 32)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Add entry to your Portfolio and give a preview on what you can do"
        '
        'myWork
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.workFlowLayoutPanel)
        Me.Controls.Add(Me.updateBtn)
        Me.Controls.Add(Me.deleteEntryBtn)
        Me.Controls.Add(Me.backBtn)
        Me.Controls.Add(Me.addEntryBtn)
        Me.Name = "myWork"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALLAREX-UI E-Portfolio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents addEntryBtn As System.Windows.Forms.Button
    Friend WithEvents backBtn As System.Windows.Forms.Button
    Friend WithEvents deleteEntryBtn As System.Windows.Forms.Button
    Friend WithEvents updateBtn As System.Windows.Forms.Button
    Friend WithEvents workFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
