Imports System.IO

Public Class SettingsTests
    ''' <summary>
    ''' Print holds row 0's printer, size (padded, and trimmed on read) and tray, plus the user size
    ''' as width*height. Option holds the sheet choice, the copy count and four "1"/"0" flags.
    ''' </summary>
    Private Const Saved As String =
        "[Print]" & vbCrLf &
        "A0DeviceNAME=Plotter" & vbCrLf & "A0PaperSize= A1 " & vbCrLf & "A0PaperBin=ROLL" & vbCrLf &
        "PUser=600*400" & vbCrLf &
        "[Option]" & vbCrLf &
        "PSheet=1" & vbCrLf & "PBSuu=3" & vbCrLf & "PUnit=0" & vbCrLf & "PBack=1" & vbCrLf & "PGrid=0" & vbCrLf & "PZone=1" & vbCrLf

    <Fact>
    Public Sub Start_ShowsTheSavedSettings()
        Dim form As MultiPrintSettingForm = OpenForm(Saved)

        Assert.Equal(Printer, form.ComboBox1.Text)
        Assert.Equal("A1", form.ComboBox21.Text)
        Assert.Equal("ROLL", form.ComboBox31.Text)
        ' Row 1 has no saved device, so its box stays empty.
        Assert.Equal("", form.ComboBox2.Text)
        ' "600*400" is split at "*" into width and height.
        Assert.Equal("600", form.TextBox1.Text)
        Assert.Equal("400", form.TextBox2.Text)
        Assert.True(form.RadioButton2.Checked)
        Assert.Equal(3D, form.NumericUpDown1.Value)
        Assert.False(form.CheckBox1.Checked)
        Assert.True(form.CheckBox2.Checked)
        Assert.False(form.CheckBox5.Checked)
        Assert.True(form.CheckBox7.Checked)
        form.Close()
    End Sub

    <Fact>
    Public Sub Start_MissingOrMalformedValues_LeaveTheDefaults()
        Dim form As MultiPrintSettingForm = OpenForm(Nothing)
        ' With no file, the form keeps its defaults: 524 by 500, one copy and all four boxes
        ' checked.
        Assert.Equal("524", form.TextBox1.Text)
        Assert.Equal("500", form.TextBox2.Text)
        Assert.True(form.RadioButton2.Checked)
        Assert.Equal(1D, form.NumericUpDown1.Value)
        Assert.True(form.CheckBox1.Checked AndAlso form.CheckBox2.Checked AndAlso form.CheckBox5.Checked AndAlso form.CheckBox7.Checked)
        form.Close()

        ' A PUser without "*" still sets the width, 700, and leaves the height at 500. A
        ' non-numeric PBSuu leaves one copy, while PUnit=0 still unchecks CheckBox1.
        form = OpenForm("[Print]" & vbCrLf & "PUser=700" & vbCrLf & "[Option]" & vbCrLf & "PBSuu=abc" & vbCrLf & "PUnit=0" & vbCrLf)
        Assert.Equal("700", form.TextBox1.Text)
        Assert.Equal("500", form.TextBox2.Text)
        Assert.Equal(1D, form.NumericUpDown1.Value)
        Assert.False(form.CheckBox1.Checked)
        form.Close()
    End Sub

    <Fact>
    Public Sub Ok_WritesEverythingSoThatANewFormShowsIt()
        Dim form As MultiPrintSettingForm = OpenForm(Saved)
        ' Key prefixes in row order 0-6. A key is the prefix plus the field, so row 5's scale is
        ' "A4Pscale".
        Dim keys() As String = {"A0", "A1", "A2", "A3", "A4", "A4P", "USER"}
        Dim i As Integer
        form.ComboBox7.SelectedItem = Printer
        form.ComboBox27.SelectedItem = "A2"
        form.ComboBox37.SelectedItem = "Manual"
        form.TextBox1.Text = "800"
        form.TextBox2.Text = "650"
        form.RadioButton1.Checked = True
        form.NumericUpDown1.Value = 5
        form.CheckBox1.Checked = True
        form.CheckBox7.Checked = False
        ' A distinct marker per slot lets each written key be traced back to its row and field.
        For i = 0 To 6
            INISettings.HFit(i) = "fit" & i
            INISettings.HScale(i) = "scale" & i
            INISettings.HColor(i) = "color" & i
            INISettings.HHq(i) = "hq" & i
            INISettings.HDr(i) = "dr" & i
        Next

        ' OK writes every setting and disposes the form.
        form.Button8.PerformClick()

        Assert.True(form.IsDisposed)
        For i = 0 To 6
            Assert.Equal("fit" & i, Ini("Print", keys(i) & "Fit"))
            Assert.Equal("scale" & i, Ini("Print", keys(i) & "scale"))
            Assert.Equal("color" & i, Ini("Print", keys(i) & "Color"))
            Assert.Equal("hq" & i, Ini("Print", keys(i) & "HighQr"))
            Assert.Equal("dr" & i, Ini("Print", keys(i) & "DraftEdge"))
        Next
        ' A plain new form, not OpenForm, so it loads the file that was just written.
        form = New MultiPrintSettingForm
        form.Show()
        Application.DoEvents()
        Assert.Equal(Printer, form.ComboBox1.Text)
        ' Row 0 was untouched, so its saved values survive the round trip.
        Assert.Equal("A1", form.ComboBox21.Text)
        Assert.Equal(Printer, form.ComboBox7.Text)
        Assert.Equal("A2", form.ComboBox27.Text)
        Assert.Equal("Manual", form.ComboBox37.Text)
        Assert.Equal("800", form.TextBox1.Text)
        Assert.Equal("650", form.TextBox2.Text)
        Assert.True(form.RadioButton1.Checked)
        Assert.Equal(5D, form.NumericUpDown1.Value)
        Assert.True(form.CheckBox1.Checked)
        Assert.True(form.CheckBox2.Checked)
        Assert.False(form.CheckBox5.Checked)
        Assert.False(form.CheckBox7.Checked)
        ' Loading reads the page keys back into the INISettings slots, so slot 6 holds the USER
        ' row's scale.
        Assert.Equal("scale6", INISettings.HScale(6))
        form.Close()
    End Sub

    <Fact>
    Public Sub Ok_WithZeroCopiesTyped_ShowsAMessageAndWritesNothing()
        Dim form As MultiPrintSettingForm = OpenForm(Nothing)
        Dim message As String = Nothing
        ' Typing into the inner edit box, rather than setting Value, lets the text "0" reach the
        ' OK check.
        form.NumericUpDown1.Controls.OfType(Of TextBox).Single().Text = "0"
        WhenShown("連続印刷ツール", Sub(box) message = MessageText(box))

        form.Button8.PerformClick()

        Assert.Equal("印刷部数の設定が正しくありません", message)
        ' No file is created, so the check fails before anything is written, and the form stays
        ' open.
        Assert.False(File.Exists(IniPath()))
        Assert.False(form.IsDisposed)
        form.Close()
    End Sub

    <Fact>
    Public Sub Cancel_ClosesAndWritesNothing()
        Dim form As MultiPrintSettingForm = OpenForm(Saved)
        ' These edits are made only to show that Cancel discards them.
        form.ComboBox2.SelectedItem = Printer
        form.NumericUpDown1.Value = 9
        form.CheckBox1.Checked = True

        form.Button9.PerformClick()

        Assert.True(form.IsDisposed)
        ' The file is unchanged byte for byte.
        Assert.Equal(Saved, File.ReadAllText(IniPath()))
    End Sub

    <Fact>
    Public Sub IniRules_ReadAndWriteAsAnIniFile()
        ' Uses its own temporary file, so SetDefault.ini is not touched.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "BravoRio.IniRules.ini")
        File.Delete(path)
        Assert.Equal("", INISettings.GetIniString("Print", "PUser", path))

        File.WriteAllText(path, "; head" & vbCrLf & "[Print]" & vbCrLf & " PUser = 1*2 " & vbCrLf & "A0Fit=0" & vbCrLf & vbCrLf & "[Option]" & vbCrLf & "PBSuu=3" & vbCrLf)
        ' Section and key match case-insensitively, and spaces around both the key and the value
        ' are trimmed.
        Assert.Equal("1*2", INISettings.GetIniString("print", "puser", path))
        ' PBSuu sits under Option, so the search under Print stops at the next header and finds
        ' nothing.
        Assert.Equal("", INISettings.GetIniString("Print", "PBSuu", path))
        Assert.Equal("", INISettings.GetIniString("Other", "PUser", path))

        ' This replaces only the text after "=" and keeps the original " PUser " spelling. A0scale
        ' goes after A0Fit, above the blank line, and the unknown Extra section is appended at the
        ' end.
        INISettings.WriteValueString("PRINT", "puser", "3*4", path)
        INISettings.WriteValueString("Print", "A0scale", "90", path)
        INISettings.WriteValueString("Extra", "Key", "値", path)
        Assert.Equal({"; head", "[Print]", " PUser =3*4", "A0Fit=0", "A0scale=90", "", "[Option]", "PBSuu=3", "[Extra]", "Key=値"}, File.ReadAllLines(path))
        Assert.Equal("値", INISettings.GetIniString("Extra", "Key", path))

        File.Delete(path)
        ' Writing to a missing file creates it with just the header and the key.
        INISettings.WriteValueString("Print", "PUser", "5*6", path)
        Assert.Equal({"[Print]", "PUser=5*6"}, File.ReadAllLines(path))
        File.Delete(path)
    End Sub
End Class
