<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutBoxMAB_PACE
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelProductName As Label
    Friend WithEvents LabelVersion As Label
    Friend WithEvents LabelCopyright As Label
    Friend WithEvents TextBoxDescription As TextBox
    Friend WithEvents OKButton As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        LabelProductName = New Label()
        LabelVersion = New Label()
        LabelCopyright = New Label()
        TextBoxDescription = New TextBox()
        OKButton = New Button()
        SuspendLayout()
        '
        'LabelProductName
        '
        LabelProductName.Location = New Point(12, 12)
        LabelProductName.Name = "LabelProductName"
        LabelProductName.Size = New Size(400, 20)
        LabelProductName.TabIndex = 0
        '
        'LabelVersion
        '
        LabelVersion.Location = New Point(12, 38)
        LabelVersion.Name = "LabelVersion"
        LabelVersion.Size = New Size(400, 20)
        LabelVersion.TabIndex = 1
        '
        'LabelCopyright
        '
        LabelCopyright.Location = New Point(12, 64)
        LabelCopyright.Name = "LabelCopyright"
        LabelCopyright.Size = New Size(400, 20)
        LabelCopyright.TabIndex = 2
        '
        'TextBoxDescription
        '
        TextBoxDescription.Location = New Point(12, 90)
        TextBoxDescription.Multiline = True
        TextBoxDescription.Name = "TextBoxDescription"
        TextBoxDescription.ReadOnly = True
        TextBoxDescription.Size = New Size(400, 100)
        TextBoxDescription.TabIndex = 3
        '
        'OKButton
        '
        OKButton.Location = New Point(337, 200)
        OKButton.Name = "OKButton"
        OKButton.Size = New Size(75, 28)
        OKButton.TabIndex = 0
        OKButton.Text = "&OK"
        '
        'AboutBoxMAB_PACE
        '
        AcceptButton = OKButton
        CancelButton = OKButton
        ClientSize = New Size(424, 240)
        Controls.Add(LabelProductName)
        Controls.Add(LabelVersion)
        Controls.Add(LabelCopyright)
        Controls.Add(TextBoxDescription)
        Controls.Add(OKButton)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        Name = "AboutBoxMAB_PACE"
        StartPosition = FormStartPosition.CenterParent
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
