' A Windows Forms form that declares labelled text boxes in three sets of eight (F, S and Q), two
' PF text boxes, a button and three group boxes. It also exposes one public entry point that hands
' an incoming string to ShowRecieveData.
Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field is declared WithEvents. Any method with a Handles clause on one of these
    ''' fields stays attached when the field is reassigned, so assigning a new control instance here
    ''' moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PF2 As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PF1 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' The F text boxes are declared from TextBox_F8 down to TextBox_F1, each directly after a
    ''' label field. The S and Q sets below follow the same descending pattern, so a loop over them
    ''' by name would use suffixes 1 through 8.
    ''' </summary>
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F8 As System.Windows.Forms.TextBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F7 As System.Windows.Forms.TextBox
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F6 As System.Windows.Forms.TextBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F5 As System.Windows.Forms.TextBox
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F4 As System.Windows.Forms.TextBox
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F3 As System.Windows.Forms.TextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F2 As System.Windows.Forms.TextBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S8 As System.Windows.Forms.TextBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S7 As System.Windows.Forms.TextBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S6 As System.Windows.Forms.TextBox
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S5 As System.Windows.Forms.TextBox
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S4 As System.Windows.Forms.TextBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S3 As System.Windows.Forms.TextBox
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S2 As System.Windows.Forms.TextBox
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q8 As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q7 As System.Windows.Forms.TextBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q6 As System.Windows.Forms.TextBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q5 As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q4 As System.Windows.Forms.TextBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q3 As System.Windows.Forms.TextBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q2 As System.Windows.Forms.TextBox
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This method is public so code outside the form can push a string in. The value is passed
    ''' unchanged to ShowRecieveData, including Nothing or an empty string, and nothing else happens
    ''' here, so any parsing or control updates depend entirely on that method.
    ''' </summary>
    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
