''' <summary>
''' Tests the per-row page dialog opened from MultiPrintSettingForm. Each test writes
''' SetDefault.ini, arms WhenShown so a timer answers the modal MultiPrintPageForm while
''' PerformClick blocks, and records what the dialog showed. The first test takes the A4 portrait
''' row through an OK and then a Cancel, and only afterwards presses Button8 to check what reaches
''' the file. The second test checks the scale shown for bad saved values.
''' </summary>
Public Class PageSettingsTests
    <Fact>
    Public Sub PageButton_OpensTheRowsSettings_OkKeepsChangesAndCancelDropsThem()
        ' The A4P values preset the dialog: Fit=1 checks RadioButton2, Color=1 checks RadioButton4
        ' and HighQr=1 checks CheckBox1. A0Fit checks that another row's key survives the save.
        Dim form As MultiPrintSettingForm = OpenForm("[Print]" & vbCrLf & "A4PFit=1" & vbCrLf & "A4Pscale=150" & vbCrLf & "A4PColor=1" & vbCrLf &
                                                     "A4PHighQr=1" & vbCrLf & "A4PDraftEdge=0" & vbCrLf & "A0Fit=1" & vbCrLf)
        Dim shown As String = Nothing
        WhenShown("ページ設定-",
                  Sub(dialog)
                      Dim page As MultiPrintPageForm = DirectCast(dialog, MultiPrintPageForm)
                      shown = String.Join(",", page.Text, page.RadioButton2.Checked, page.NumericUpDown1.Value, page.RadioButton4.Checked,
                                          page.CheckBox1.Checked, page.CheckBox2.Checked, form.Enabled)
                      page.RadioButton1.Checked = True
                      page.NumericUpDown1.Value = 80
                      page.RadioButton5.Checked = True
                      page.CheckBox1.Checked = False
                      page.CheckBox2.Checked = True
                      page.Button1.PerformClick()
                  End Sub)
        form.Button6.PerformClick()
        ' The trailing False is form.Enabled while the dialog is open, and the settings form is
        ' enabled again once it closes.
        Assert.Equal("ページ設定-[A4縦],True,150,True,True,False,False", shown)
        Assert.True(form.Enabled)

        WhenShown("ページ設定-",
                  Sub(dialog)
                      Dim page As MultiPrintPageForm = DirectCast(dialog, MultiPrintPageForm)
                      shown = String.Join(",", page.Text, page.RadioButton1.Checked, page.NumericUpDown1.Value, page.RadioButton5.Checked,
                                          page.CheckBox1.Checked, page.CheckBox2.Checked)
                      page.RadioButton2.Checked = True
                      page.NumericUpDown1.Value = 200
                      page.RadioButton3.Checked = True
                      page.Button2.PerformClick()
                  End Sub)
        form.Button6.PerformClick()
        ' The second opening shows the first dialog's OK choices, which proves OK stored them
        ' where the next opening reads them.
        Assert.Equal("ページ設定-[A4縦],True,80,True,False,True", shown)

        form.Button8.PerformClick()

        ' These trace the first dialog's choices: RadioButton1 gives Fit "0", RadioButton5 gives
        ' Color "2", CheckBox1 off gives "0" and CheckBox2 on gives "1". Cancel's 200 and
        ' RadioButton3 never appear.
        Assert.Equal("0", Ini("Print", "A4PFit"))
        Assert.Equal("80", Ini("Print", "A4Pscale"))
        Assert.Equal("2", Ini("Print", "A4PColor"))
        Assert.Equal("0", Ini("Print", "A4PHighQr"))
        Assert.Equal("1", Ini("Print", "A4PDraftEdge"))
        Assert.Equal("1", Ini("Print", "A0Fit"))
    End Sub

    <Fact>
    Public Sub PageButton_WithAScaleThatIsNoNumberOrOutOfRange_Shows100()
        ' "abc" does not parse and 2000 is out of range, so both rows show the fallback of 100.
        Dim form As MultiPrintSettingForm = OpenForm("[Print]" & vbCrLf & "A0scale=abc" & vbCrLf & "A1scale=2000" & vbCrLf)
        Dim shown As New List(Of String)
        For Each button In {form.Button1, form.Button2}
            WhenShown("ページ設定-", Sub(dialog) shown.Add(dialog.Text & "," & DirectCast(dialog, MultiPrintPageForm).NumericUpDown1.Value))
            button.PerformClick()
            Assert.True(form.Enabled)
        Next
        Assert.Equal({"ページ設定-[A0],100", "ページ設定-[A1],100"}, shown)
        form.Close()
    End Sub
End Class
