Imports System.Drawing.Printing

Public Class StartTests
    ''' <summary>Calls the start's OnCreateMainForm, as Run does.</summary>
    Friend Class StartProbe
        Inherits My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this exposes the form the application would start
        ''' with.
        ''' </summary>
        Friend Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub Start_ShowsTheStandInPrinterInEveryRow()
        Dim form As MultiPrintSettingForm
        IO.File.Delete(IniPath())
        form = DirectCast(New StartProbe().CreateMainForm(), MultiPrintSettingForm)
        form.Show()
        Application.DoEvents()
        Assert.Equal("印刷設定", form.Text)
        ' Every row's printer list offers the test queue.
        For Each box In {form.ComboBox1, form.ComboBox2, form.ComboBox3, form.ComboBox4, form.ComboBox5, form.ComboBox6, form.ComboBox7}
            Assert.Contains(Printer, box.Items.Cast(Of String))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAPrinter_FillsThatRowsSizesAndTrays()
        Dim form As MultiPrintSettingForm = OpenForm(Nothing)
        Dim trays As New List(Of String)
        ' The expected trays come from the printing system for the same printer.
        For Each source As PaperSource In New PrinterSettings With {.PrinterName = Printer}.PaperSources
            trays.Add(source.SourceName)
        Next
        ' A row's size and tray lists stay empty until a printer is chosen for it.
        Assert.Empty(form.ComboBox23.Items)

        ' Choosing a printer in row 2 fills that row's sizes and trays.
        form.ComboBox3.SelectedItem = Printer

        Assert.Contains("A0", form.ComboBox23.Items.Cast(Of String))
        Assert.Equal(trays, form.ComboBox33.Items.Cast(Of String))
        Assert.NotEmpty(trays)
        ' The neighbouring row's lists stay empty, so a choice fills only its own row.
        Assert.Empty(form.ComboBox22.Items)
        Assert.Empty(form.ComboBox32.Items)
        form.Close()
    End Sub
End Class
