<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendErrorReport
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportText = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Doing = New System.Windows.Forms.TextBox()
        Me.SendButton = New System.Windows.Forms.Button()
        Me.CancelButton1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Text = "Song Bank ran into an error. This report will be sent to Dallavex:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'ReportText
        '
        Me.ReportText.Location = New System.Drawing.Point(12, 28)
        Me.ReportText.Multiline = True
        Me.ReportText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportText.Size = New System.Drawing.Size(376, 110)
        Me.ReportText.TabStop = False
        Me.ReportText.ReadOnly = True
        Me.ReportText.Name = "ReportText"
        Me.ReportText.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 146)
        Me.Label2.Text = "What were you doing when the error occurred?"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'Doing
        '
        Me.Doing.Location = New System.Drawing.Point(12, 165)
        Me.Doing.Multiline = True
        Me.Doing.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Doing.Size = New System.Drawing.Size(376, 120)
        Me.Doing.Name = "Doing"
        Me.Doing.TabIndex = 3
        '
        'SendButton
        '
        Me.SendButton.Location = New System.Drawing.Point(232, 295)
        Me.SendButton.Size = New System.Drawing.Size(75, 25)
        Me.SendButton.Text = "Send"
        Me.SendButton.UseVisualStyleBackColor = True
        Me.SendButton.Name = "SendButton"
        Me.SendButton.TabIndex = 4
        '
        'CancelButton1
        '
        Me.CancelButton1.Location = New System.Drawing.Point(313, 295)
        Me.CancelButton1.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton1.Text = "Cancel"
        Me.CancelButton1.UseVisualStyleBackColor = True
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.TabIndex = 5
        '
        'SendErrorReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 330)
        Me.Controls.Add(Me.CancelButton1)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.Doing)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ReportText)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SendErrorReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send Error Report"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReportText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Doing As System.Windows.Forms.TextBox
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
End Class
