''' <summary>
''' 帮助→关于: the program's title and version, closed with OK.
''' </summary>
Public Class AboutBox1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button

    ''' <summary>
    ''' Builds the layout in code. The two labels have no text yet; AutoSize lets them grow to fit
    ''' the title and version that the Load handler fills in.
    ''' </summary>
    Public Sub New()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.LabelProductName.Location = New System.Drawing.Point(20, 20)
        Me.LabelProductName.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(20, 50)
        Me.LabelVersion.AutoSize = True
        Me.OKButton.Location = New System.Drawing.Point(200, 85)
        Me.OKButton.Text = "确定"
        ' When the form is shown with ShowDialog, clicking this button closes it and returns OK,
        ' so the button needs no click handler.
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ClientSize = New System.Drawing.Size(290, 125)
        Me.Controls.Add(Me.LabelProductName)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.OKButton)
        ' Pressing Enter also triggers OK.
        Me.AcceptButton = Me.OKButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    End Sub

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title and version come from the application's assembly information, so they follow
        ' the build settings without code changes.
        Me.Text = "关于 " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = "版本 " & My.Application.Info.Version.ToString()
    End Sub
End Class
