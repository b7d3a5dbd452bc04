Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the form tests share: the SetDefault.ini beside BravoRio.exe, a form opened as the
''' program opens it, and an answer to a modal window.
''' </summary>
Friend Module FormTestHelper
    ''' <summary>The print queue that stubs/printer.sh adds.</summary>
    Friend Const Printer As String = "Plotter"

    Friend Function IniPath() As String
        Return Path.Combine(My.MyProject.Application.Info.DirectoryPath, "SetDefault.ini")
    End Function

    ''' <summary>
    ''' Writes SetDefault.ini (or deletes it when ini is Nothing), then shows a new form.
    ''' </summary>
    Friend Function OpenForm(ByVal ini As String) As MultiPrintSettingForm
        Dim form As New MultiPrintSettingForm
        If ini Is Nothing Then File.Delete(IniPath()) Else File.WriteAllText(IniPath(), ini)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Function Ini(ByVal section As String, ByVal key As String) As String
        Return INISettings.GetIniString(section, key, IniPath())
    End Function

    ''' <summary>
    ''' Once a window whose title starts with caption is open, hands it to answer and closes it.
    ''' </summary>
    Friend Sub WhenShown(ByVal caption As String, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Text.StartsWith(caption) Then
                        timer.Dispose()
                        Try
                            answer(f)
                        Finally
                            If Not f.IsDisposed Then f.Close()
                        End Try
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>The text of a MsgBox, which Mono's message box form keeps in a field.</summary>
    Friend Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function
End Module
