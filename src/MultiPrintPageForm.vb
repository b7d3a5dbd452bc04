''' <summary>
''' 連続印刷のページ設定用フォーム(図面サイズごと)
''' </summary>
Public Class MultiPrintPageForm
    ''' <summary>
    ''' The row index 0-6 that the caller sets before ShowDialog. OK stores the choices in the
    ''' INISettings slots at this index.
    ''' </summary>
    Public index As Short

    ''' <summary>
    ''' Stores the choices as the strings MultiPrintSettingForm reads, then closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked = True Then
            INISettings.HFit(index) = "0"
        Else
            INISettings.HFit(index) = "1"
        End If
        INISettings.HScale(index) = CStr(NumericUpDown1.Value)
        If RadioButton3.Checked = True Then
            INISettings.HColor(index) = "0"
        ElseIf RadioButton4.Checked = True Then
            INISettings.HColor(index) = "1"
        Else
            INISettings.HColor(index) = "2"
        End If
        If CheckBox1.Checked = True Then
            INISettings.HHq(index) = "1"
        Else
            INISettings.HHq(index) = "0"
        End If
        If CheckBox2.Checked = True Then
            INISettings.HDr(index) = "1"
        Else
            INISettings.HDr(index) = "0"
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without touching INISettings.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
