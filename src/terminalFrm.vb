''' <summary>
''' Sets the line-ending string on both of the main form's serial ports and labels its controls in
''' Chinese or English, following the main form's language menu. Each radio button handler acts only
''' when its button becomes checked, because unchecking the previous button also raises
''' CheckedChanged.
''' </summary>
Public Class terminalFrm

    Private Sub UpdateEnglishUI()
        Me.Text = "Terminal Setting"
        ECLLabel.Text = "End Char of Line"
        NoneRB.Text = "None"
        CrRB.Text = "CR"
        CrLfRB.Text = "CR+LF"

    End Sub

    Private Sub UpdateChineseUI()
        Me.Text = "终端设置"
        ECLLabel.Text = "行结束符"
        NoneRB.Text = "无"
        CrRB.Text = "回车"
        CrLfRB.Text = "回车+换行"
    End Sub

    Private Sub terminalFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chinese is tested first, so it wins if both menu items are checked; if neither is
        ' checked, the designer's text stays.
        If mainFrm.ChineseMenuItem.Checked Then
            UpdateChineseUI()
        ElseIf mainFrm.EnglishMenuItem.Checked Then
            UpdateEnglishUI()
        End If
    End Sub

    Private Sub NoneRB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoneRB.CheckedChanged
        If NoneRB.Checked Then

        End If
    End Sub

    Private Sub CrRB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrRB.CheckedChanged
        If CrRB.Checked Then
            ' Both ports get the same terminator, which their ReadLine and WriteLine calls use.
            mainFrm.SerialPort1.NewLine = vbCr
            mainFrm.SerialPort2.NewLine = vbCr
        End If
    End Sub

    Private Sub CrLfRB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrLfRB.CheckedChanged
        If CrLfRB.Checked Then
            mainFrm.SerialPort1.NewLine = vbCrLf
            mainFrm.SerialPort2.NewLine = vbCrLf
        End If
    End Sub
End Class
