Imports System.Drawing.Printing
''' <summary>
''' 連続印刷設定用フォーム
''' </summary>
Public Class MultiPrintSettingForm
    ''' <summary>
    ''' Row arrays that Load fills, indexed by the row 0-6 that each row's controls hold in Tag.
    ''' </summary>
    Private DevCombo(7) As ComboBox
    ''' <summary>
    ''' Declared with an upper bound of 7, so each row array has eight slots. Load assigns slots 0
    ''' to 6 only, and the printer loop bounds itself with UBound(DevCombo) - 1 to stay inside them.
    ''' </summary>
    Private SizCombo(7) As ComboBox
    Private TrayCombo(7) As ComboBox
    ''' <summary>
    ''' Because Load resumes past any failing statement, it always reaches its final assignment.
    ''' After Load returns, ReadSW is True even when INI values were missing or malformed.
    ''' </summary>
    Public ReadSW As Boolean

    ''' <summary>
    ''' Closes without calling SetIni2, so nothing from this session is written to the INI.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' The INISettings arrays that Load refilled from the INI keep their in-memory values after
        ' this close. SetIni2 is the only place in this form that writes them to the file.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the page setup dialog for one row. It prefills the dialog from the INISettings arrays
    ''' that Load filled and that SetIni2 later writes, so those arrays are the state shared between
    ''' the row buttons, Load and saving.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button2.Click, Button1.Click
        Dim tag As Short
        Dim PForm As MultiPrintPageForm

        ' Tag is the row index 0-6 stored as a string and converted to Short here. It picks both
        ' the dialog caption and the INISettings slot.
        tag = sender.Tag
        ' This form stays disabled while the page setup dialog is open and is re-enabled after
        ' ShowDialog returns.
        Enabled = False
        ' A new dialog is built on every click and disposed after it closes, so no control state
        ' carries over from one row's dialog to the next.
        PForm = New MultiPrintPageForm
        ' A tag outside 0 to 6 matches no case, and the dialog keeps its designer caption.
        Select Case tag

            Case 0
                PForm.Text = "ページ設定-[A0]"
            Case 1
                PForm.Text = "ページ設定-[A1]"
            Case 2
                PForm.Text = "ページ設定-[A2]"
            Case 3
                PForm.Text = "ページ設定-[A3]"
            Case 4
                PForm.Text = "ページ設定-[A4横]"
            Case 5
                PForm.Text = "ページ設定-[A4縦]"
            Case 6
                PForm.Text = "ページ設定-[ユーザ定義]"

        End Select
        ' HFit "0" selects RadioButton1. Any other value, including empty, selects RadioButton2.
        If INISettings.HFit(tag) = "0" Then
            PForm.RadioButton1.Checked = True
        Else
            PForm.RadioButton2.Checked = True
        End If
        ' An empty scale, or one that is no number or lies outside the dialog's 1 to 1000, shows as
        ' 100 in the page dialog.
        If INISettings.HScale(tag) = "" Then
            PForm.NumericUpDown1.Value = 100
        Else
            Try
                ' A stored value such as "150" converts to 150 and is shown. Text such as "abc"
                ' makes CDec throw, and a value the control rejects makes the Value setter throw.
                ' Either way, the Catch falls back to 100.
                PForm.NumericUpDown1.Value = CDec(INISettings.HScale(tag))
            Catch
                PForm.NumericUpDown1.Value = 100
            End Try
        End If
        ' HColor "0" and "1" pick RadioButton3 and RadioButton4. Anything else, including empty,
        ' picks RadioButton5.
        If INISettings.HColor(tag) = "0" Then
            ' For example, "1" skips this branch and checks RadioButton4, while "2" or "" ends in
            ' the Else branch and checks RadioButton5.
            PForm.RadioButton3.Checked = True
        ElseIf INISettings.HColor(tag) = "1" Then
            PForm.RadioButton4.Checked = True
        Else
            PForm.RadioButton5.Checked = True

        End If
        ' For HHq and HDr, only "1" checks the box.
        If INISettings.HHq(tag) = "1" Then
            PForm.CheckBox1.Checked = True
        Else
            ' Both branches set the box explicitly, so the dialog never keeps a checked state from
            ' its designer when the stored value is not "1".
            PForm.CheckBox1.Checked = False
        End If
        If INISettings.HDr(tag) = "1" Then
            PForm.CheckBox2.Checked = True
        Else
            PForm.CheckBox2.Checked = False
        End If

        ' index is handed over before ShowDialog, which blocks until the page dialog closes.
        PForm.index = tag
        ' Passing Me makes this form the dialog's owner, so the dialog stays in front of it while
        ' open.
        PForm.ShowDialog(Me)
        ' A form shown with ShowDialog is only hidden when it closes, not disposed. The explicit
        ' Dispose releases it before the next click builds a fresh one.
        PForm.Dispose()
        Enabled = True
    End Sub

    ''' <summary>
    ''' Load fills the row arrays and then lists every installed printer in each row's device combo.
    ''' It sets each row's device, paper size and tray text from SetDefault.ini, loads the per-size
    ''' page settings into INISettings and restores the user size and the option controls. The order
    ''' matters: device text must be set before size and tray text, because a device change runs
    ''' ComboBox_SelectedIndexChanged for that row.
    ''' </summary>
    Private Sub MultiPrintSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim printerIndex As Integer
        Dim i As Integer
        Dim value As String
        ReadSW = False
        ' Any statement in Load that fails is skipped and the next one runs. A missing or
        ' malformed INI value leaves that control at its designer default and does not stop the
        ' form.
        On Error Resume Next
        'プリンター選択コンボボックスの設定項目登録
        TrayCombo(0) = ComboBox31
        ' TrayCombo, SizCombo and DevCombo must all be filled before any device combo Text
        ' changes. ComboBox_SelectedIndexChanged reaches the row's controls only through these
        ' arrays.
        TrayCombo(1) = ComboBox32
        TrayCombo(2) = ComboBox33
        TrayCombo(3) = ComboBox34
        TrayCombo(4) = ComboBox35
        TrayCombo(5) = ComboBox36
        TrayCombo(6) = ComboBox37
        SizCombo(0) = ComboBox21
        SizCombo(1) = ComboBox22
        SizCombo(2) = ComboBox23
        SizCombo(3) = ComboBox24
        SizCombo(4) = ComboBox25
        SizCombo(5) = ComboBox26
        SizCombo(6) = ComboBox27
        ' DevCombo is filled last, but still before the printer loop below, which adds items
        ' through these array slots.
        DevCombo(0) = ComboBox1
        DevCombo(1) = ComboBox2
        DevCombo(2) = ComboBox3
        DevCombo(3) = ComboBox4
        DevCombo(4) = ComboBox5
        DevCombo(5) = ComboBox6
        DevCombo(6) = ComboBox7
        'コンボボックス登録
        For printerIndex = 0 To PrinterSettings.InstalledPrinters.Count - 1
            ' UBound(DevCombo) is 7, so i runs 0 to 6 and fills exactly the seven rows assigned
            ' above.
            For i = 0 To UBound(DevCombo) - 1
                ' InstalledPrinters yields printer names as strings, so the combo items are the
                ' same names that PrinterSettings.PrinterName accepts in the change handler.
                DevCombo(i).Items.Add(PrinterSettings.InstalledPrinters(printerIndex))
            Next
        Next
        '初期プリンター設定
        DevCombo(0).Text = INISettings.GetIniString("Print", "A0DeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(1).Text = INISettings.GetIniString("Print", "A1DeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(2).Text = INISettings.GetIniString("Print", "A2DeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(3).Text = INISettings.GetIniString("Print", "A3DeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(4).Text = INISettings.GetIniString("Print", "A4DeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(5).Text = INISettings.GetIniString("Print", "A4PDeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        DevCombo(6).Text = INISettings.GetIniString("Print", "USERDeviceNAME", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        '初期用紙サイズ設定
        SizCombo(0).Text = Trim(INISettings.GetIniString("Print", "A0PaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(1).Text = Trim(INISettings.GetIniString("Print", "A1PaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(2).Text = Trim(INISettings.GetIniString("Print", "A2PaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(3).Text = Trim(INISettings.GetIniString("Print", "A3PaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(4).Text = Trim(INISettings.GetIniString("Print", "A4PaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(5).Text = Trim(INISettings.GetIniString("Print", "A4PPaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        SizCombo(6).Text = Trim(INISettings.GetIniString("Print", "USERPaperSize", My.Application.Info.DirectoryPath & "\SetDefault.ini"))
        '初期給紙位置設定
        TrayCombo(0).Text = INISettings.GetIniString("Print", "A0PaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(1).Text = INISettings.GetIniString("Print", "A1PaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(2).Text = INISettings.GetIniString("Print", "A2PaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(3).Text = INISettings.GetIniString("Print", "A3PaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(4).Text = INISettings.GetIniString("Print", "A4PaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(5).Text = INISettings.GetIniString("Print", "A4PPaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        TrayCombo(6).Text = INISettings.GetIniString("Print", "USERPaperBin", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        '初期サイズ合わせ設定読み込み
        INISettings.HFit(0) = INISettings.GetIniString("Print", "A0Fit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(1) = INISettings.GetIniString("Print", "A1Fit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(2) = INISettings.GetIniString("Print", "A2Fit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(3) = INISettings.GetIniString("Print", "A3Fit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(4) = INISettings.GetIniString("Print", "A4Fit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(5) = INISettings.GetIniString("Print", "A4PFit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HFit(6) = INISettings.GetIniString("Print", "USERFit", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' Scales are kept as raw strings, and Button_Click converts them only when a dialog is
        ' opened. A bad value here therefore does not fail Load.
        INISettings.HScale(0) = INISettings.GetIniString("Print", "A0scale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(1) = INISettings.GetIniString("Print", "A1scale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(2) = INISettings.GetIniString("Print", "A2scale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(3) = INISettings.GetIniString("Print", "A3scale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(4) = INISettings.GetIniString("Print", "A4scale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(5) = INISettings.GetIniString("Print", "A4Pscale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HScale(6) = INISettings.GetIniString("Print", "USERscale", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(0) = INISettings.GetIniString("Print", "A0Color", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(1) = INISettings.GetIniString("Print", "A1Color", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(2) = INISettings.GetIniString("Print", "A2Color", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(3) = INISettings.GetIniString("Print", "A3Color", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(4) = INISettings.GetIniString("Print", "A4Color", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(5) = INISettings.GetIniString("Print", "A4PColor", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HColor(6) = INISettings.GetIniString("Print", "USERColor", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' HHq and HDr are kept as stored strings. Button_Click treats only "1" as checked.
        INISettings.HHq(0) = INISettings.GetIniString("Print", "A0HighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(1) = INISettings.GetIniString("Print", "A1HighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(2) = INISettings.GetIniString("Print", "A2HighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(3) = INISettings.GetIniString("Print", "A3HighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(4) = INISettings.GetIniString("Print", "A4HighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(5) = INISettings.GetIniString("Print", "A4PHighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HHq(6) = INISettings.GetIniString("Print", "USERHighQr", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(0) = INISettings.GetIniString("Print", "A0DraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(1) = INISettings.GetIniString("Print", "A1DraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(2) = INISettings.GetIniString("Print", "A2DraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(3) = INISettings.GetIniString("Print", "A3DraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(4) = INISettings.GetIniString("Print", "A4DraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(5) = INISettings.GetIniString("Print", "A4PDraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.HDr(6) = INISettings.GetIniString("Print", "USERDraftEdge", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' PUserSize is kept in INISettings as well as shown in the two text boxes. SetIni2
        ' rebuilds it from the boxes before writing it.
        INISettings.PUserSize = INISettings.GetIniString("Print", "PUser", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' An empty value means the key is missing or blank, so the boxes get the defaults 524 and
        ' 500 instead of being split.
        If INISettings.PUserSize = "" Then
            '初期ユーザーサイズ設定
            TextBox1.Text = "524"
            TextBox2.Text = "500"
        Else
            Dim Siz() As String
            ' PUser is stored as "width*height". For example, "524*500" gives TextBox1 = 524 and
            ' TextBox2 = 500. Without a "*", Siz(1) fails and TextBox2 keeps its designer value.
            Siz = Split(INISettings.PUserSize, "*")
            ' Split keeps every part, so "524*500*9" gives three parts and only the first two are
            ' shown. A value with no "*" still fills TextBox1 with the whole string.
            TextBox1.Text = Siz(0)
            TextBox2.Text = Siz(1)
        End If
        '初期拡張設定読み込み
        value = INISettings.GetIniString("Option", "PSheet", My.Application.Info.DirectoryPath & "\SetDefault.ini")

        ' Only "0" selects all sheets. Any other value, including a missing key, selects the
        ' active sheet.
        If value = "0" Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If


        ' The copy count is saved by SetIni2 as the control's decimal value, so a value this form
        ' wrote converts back here.
        value = INISettings.GetIniString("Option", "PBSuu", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' An empty or non-numeric PBSuu makes this line fail, so the copy count stays at 1. A
        ' number outside the control's range of 1 to 100 also fails here.
        NumericUpDown1.Value = CDec(value)


        value = INISettings.GetIniString("Option", "PUnit", My.Application.Info.DirectoryPath & "\SetDefault.ini")

        ' For PUnit, PBack, PGrid and PZone, only "0" means off. A missing key turns the option
        ' on.
        If value = "0" Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
        End If

        ' PBack maps to CheckBox2, PGrid to CheckBox5 and PZone to CheckBox7. SetIni2 writes "1"
        ' for checked and "0" for unchecked, so a saved state reads back unchanged.
        value = INISettings.GetIniString("Option", "PBack", My.Application.Info.DirectoryPath & "\SetDefault.ini")

        If value = "0" Then
            CheckBox2.Checked = False
        Else
            CheckBox2.Checked = True
        End If


        value = INISettings.GetIniString("Option", "PGrid", My.Application.Info.DirectoryPath & "\SetDefault.ini")

        If value = "0" Then
            CheckBox5.Checked = False
        Else
            CheckBox5.Checked = True
        End If


        value = INISettings.GetIniString("Option", "PZone", My.Application.Info.DirectoryPath & "\SetDefault.ini")

        If value = "0" Then
            CheckBox7.Checked = False
        Else
            CheckBox7.Checked = True
        End If

        ' ReadSW is False while Load applies INI values and becomes True only here.
        ReadSW = True

    End Sub

    ''' <summary>
    ''' Runs both when the user picks a printer and when Load sets a device combo's Text to a listed
    ''' name. It rebuilds the matching row's size and tray lists from that printer. PrintDocument1
    ''' is shared by all rows, and its PrinterName is left at whichever row ran last.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox1.SelectedIndexChanged
        Dim index As Short
        Dim tray As PaperSource
        Dim paper As PaperSize
        ' Errors are skipped statement by statement. A sender without a numeric tag, or a printer
        ' that cannot be queried, leaves the row with whatever was filled before the failing
        ' statement.
        On Error Resume Next

        ' Tags "0" to "6" on the device combos are the row index into DevCombo, SizCombo and
        ' TrayCombo. Rows 0-3 are A0-A3, 4 is A4 landscape (A4 keys), 5 is A4 portrait (A4P keys)
        ' and 6 is user size (USER keys).
        index = sender.Tag
        ' Changing the printer drops that row's size and tray choices, so a size or tray picked
        ' for the previous printer is not kept.
        SizCombo(index).Items.Clear()
        SizCombo(index).Text = ""
        TrayCombo(index).Items.Clear()
        TrayCombo(index).Text = ""


        ' The paper size and tray lists below are read from whichever printer this name selects.
        PrintDocument1.PrinterSettings.PrinterName = DevCombo(index).Text


        ' Sizes are listed by PaperName in the order the printer's settings report them. A stored
        ' size is shown as text whether or not it appears in this list.
        For Each paper In PrintDocument1.PrinterSettings.PaperSizes
            SizCombo(index).Items.Add(paper.PaperName)
        Next

        ' Trays are listed by SourceName. These names are what SetIni2 saves as the PaperBin keys
        ' when the user picks one.
        For Each tray In PrintDocument1.PrinterSettings.PaperSources
            TrayCombo(index).Items.Add(tray.SourceName)
        Next


    End Sub
    ''' <summary>
    ''' Validates the copy count, then saves and closes. This is the only path in this form that
    ''' calls SetIni2.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The copy count is checked from the displayed text. A value of 0 or less stops here
        ' before anything is written.
        If Int(NumericUpDown1.Text) <= 0 Then
            ' After the message, Exit Sub returns with the form still open, so the user can
            ' correct the count and press the button again.
            MsgBox("印刷部数の設定が正しくありません", , "連続印刷ツール")
            Exit Sub
        End If
        ' SetIni2 runs only after the copy count check passes. The form then closes.
        SetIni2()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes every row of this form, plus the per-size page settings held in INISettings, to
    ''' SetDefault.ini in the application directory. The key names must match the ones Load reads.
    ''' </summary>
    Private Sub SetIni2()

        'デフォルトプリンタ設定
        INISettings.WriteValueString("Print", "A0DeviceNAME", DevCombo(0).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1DeviceNAME", DevCombo(1).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2DeviceNAME", DevCombo(2).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3DeviceNAME", DevCombo(3).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4DeviceNAME", DevCombo(4).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PDeviceNAME", DevCombo(5).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERDeviceNAME", DevCombo(6).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        '初期用紙サイズ設定
        INISettings.WriteValueString("Print", "A0PaperSize", SizCombo(0).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1PaperSize", SizCombo(1).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2PaperSize", SizCombo(2).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3PaperSize", SizCombo(3).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PaperSize", SizCombo(4).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PPaperSize", SizCombo(5).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERPaperSize", SizCombo(6).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        '初期給紙位置設定
        INISettings.WriteValueString("Print", "A0PaperBin", TrayCombo(0).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1PaperBin", TrayCombo(1).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2PaperBin", TrayCombo(2).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3PaperBin", TrayCombo(3).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PaperBin", TrayCombo(4).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PPaperBin", TrayCombo(5).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERPaperBin", TrayCombo(6).Text, My.Application.Info.DirectoryPath & "\SetDefault.ini")
        '拡張設定
        If RadioButton1.Checked = True Then
            INISettings.WriteValueString("Option", "PSheet", "0", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        Else
            INISettings.WriteValueString("Option", "PSheet", "1", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        End If
        ' Saved as the decimal text, for example "3", which Load reads back with CDec.
        INISettings.WriteValueString("Option", "PBSuu", CStr(NumericUpDown1.Value), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' Unchecked saves "0" and checked saves "1", which matches Load's rule that only "0" turns
        ' the option off.
        If CheckBox1.Checked = False Then
            INISettings.WriteValueString("Option", "PUnit", "0", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        Else
            INISettings.WriteValueString("Option", "PUnit", "1", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        End If
        If CheckBox2.Checked = False Then
            INISettings.WriteValueString("Option", "PBack", "0", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        Else
            INISettings.WriteValueString("Option", "PBack", "1", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        End If
        If CheckBox5.Checked = False Then
            INISettings.WriteValueString("Option", "PGrid", "0", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        Else
            INISettings.WriteValueString("Option", "PGrid", "1", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        End If
        If CheckBox7.Checked = False Then
            INISettings.WriteValueString("Option", "PZone", "0", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        Else
            INISettings.WriteValueString("Option", "PZone", "1", My.Application.Info.DirectoryPath & "\SetDefault.ini")
        End If

        'サイズ合わせ設定
        INISettings.WriteValueString("Print", "A0Fit", INISettings.HFit(0), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1Fit", INISettings.HFit(1), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2Fit", INISettings.HFit(2), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3Fit", INISettings.HFit(3), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4Fit", INISettings.HFit(4), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PFit", INISettings.HFit(5), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERFit", INISettings.HFit(6), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' Scales are written as the stored strings, not as the dialog's numeric value. An empty or
        ' non-numeric scale that Button_Click displayed as 100 is saved unchanged.
        INISettings.WriteValueString("Print", "A0scale", INISettings.HScale(0), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1scale", INISettings.HScale(1), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2scale", INISettings.HScale(2), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3scale", INISettings.HScale(3), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4scale", INISettings.HScale(4), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4Pscale", INISettings.HScale(5), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERscale", INISettings.HScale(6), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A0Color", INISettings.HColor(0), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1Color", INISettings.HColor(1), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2Color", INISettings.HColor(2), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3Color", INISettings.HColor(3), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4Color", INISettings.HColor(4), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PColor", INISettings.HColor(5), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERColor", INISettings.HColor(6), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A0HighQr", INISettings.HHq(0), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1HighQr", INISettings.HHq(1), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2HighQr", INISettings.HHq(2), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3HighQr", INISettings.HHq(3), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4HighQr", INISettings.HHq(4), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PHighQr", INISettings.HHq(5), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERHighQr", INISettings.HHq(6), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A0DraftEdge", INISettings.HDr(0), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A1DraftEdge", INISettings.HDr(1), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A2DraftEdge", INISettings.HDr(2), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A3DraftEdge", INISettings.HDr(3), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4DraftEdge", INISettings.HDr(4), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "A4PDraftEdge", INISettings.HDr(5), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        INISettings.WriteValueString("Print", "USERDraftEdge", INISettings.HDr(6), My.Application.Info.DirectoryPath & "\SetDefault.ini")
        ' Saved as "width*height" from the two text boxes as typed, for example "524*500". This is
        ' the format Load splits on "*".
        INISettings.PUserSize = TextBox1.Text & "*" & TextBox2.Text
        ' PUserSize is updated in memory before this write, so after the call INISettings and the
        ' file hold the same width and height text.
        INISettings.WriteValueString("Print", "PUser", INISettings.PUserSize, My.Application.Info.DirectoryPath & "\SetDefault.ini")

    End Sub


    ''' <summary>
    ''' Raised once, the first time the form is displayed. That comes after Load has finished and
    ''' set ReadSW to True.
    ''' </summary>
    Private Sub MultiPrintSettingForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub
End Class
