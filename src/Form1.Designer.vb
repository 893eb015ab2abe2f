Partial Public Class Form1

    'Required by the Windows Form Designer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnSwitch = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSwitch
        '
        Me.btnSwitch.Location = New System.Drawing.Point(12, 12)
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.Size = New System.Drawing.Size(260, 48)
        Me.btnSwitch.Text = "Switch"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(284, 72)
        Me.Controls.Add(Me.btnSwitch)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

End Class
