<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelProductName = New Label With {.Location = New Point(12, 12), .AutoSize = True}
        Me.LabelVersion = New Label With {.Location = New Point(12, 37), .AutoSize = True}
        Me.LabelCopyright = New Label With {.Location = New Point(12, 62), .AutoSize = True}
        Me.TextBoxDescription = New TextBox With {.Location = New Point(12, 87), .Size = New Size(330, 60), .Multiline = True, .ReadOnly = True}
        Me.OKButton = New Button With {.Text = "确定", .Location = New Point(267, 157)}
        Me.Controls.AddRange(New Control() {Me.LabelProductName, Me.LabelVersion, Me.LabelCopyright, Me.TextBoxDescription, Me.OKButton})
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New Size(355, 192)
    End Sub
End Class
