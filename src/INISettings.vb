Imports System.IO
Imports System.Text
''' <summary>
''' SetDefault.ini の読み書きと、図面サイズごとのページ設定(添字 0-6 は行の Tag)
''' </summary>
Public Module INISettings
    ''' <summary>
    ''' Per-row page settings, indexed 0-6 by the row's Tag, so each array holds seven strings.
    ''' MultiPrintPageForm stores "0"/"1" for fit, high quality and draft edge, "0"/"1"/"2" for
    ''' colour, and the scale as text.
    ''' </summary>
    Public HFit(6) As String
    Public HScale(6) As String
    Public HColor(6) As String
    Public HHq(6) As String
    Public HDr(6) As String
    Public PUserSize As String

    ''' <summary>
    ''' [section] の key の値を返す。ファイル、セクション、キーのどれかがなければ ""。
    ''' </summary>
    Public Function GetIniString(ByVal section As String, ByVal key As String, ByVal path As String) As String
        Dim lines As New List(Of String)
        Dim i As Integer
        Dim last As Integer

        ' A missing file gives an empty list, so FindKey returns -1 and the caller gets "".
        If File.Exists(path) Then lines.AddRange(File.ReadAllLines(path, Encoding.Default))
        i = FindKey(lines, section, key, last)
        If i < 0 Then Return ""
        ' The value is everything after the first "=", trimmed, so " PUser = 1*2 " yields "1*2".
        Return lines(i).Substring(lines(i).IndexOf("=") + 1).Trim()
    End Function

    ''' <summary>
    ''' [section] の key に value を書く。ある行はその場で置き換え、ほかの行はそのまま残す。
    ''' </summary>
    Public Sub WriteValueString(ByVal section As String, ByVal key As String, ByVal value As String, ByVal path As String)
        Dim lines As New List(Of String)
        Dim i As Integer
        Dim last As Integer

        If File.Exists(path) Then lines.AddRange(File.ReadAllLines(path, Encoding.Default))
        i = FindKey(lines, section, key, last)
        If i >= 0 Then
            ' Keeps the key and its spacing up to "=", but writes the value untrimmed, so " PUser
            ' = 1*2 " becomes " PUser =3*4".
            lines(i) = lines(i).Substring(0, lines(i).IndexOf("=") + 1) & value
        ElseIf last >= 0 Then
            ' The new key goes after the section's last non-blank line, so a blank line before the
            ' next header stays below it.
            lines.Insert(last + 1, key & "=" & value)
        Else
            ' The section is absent, or the file is missing, so the header and the key are
            ' appended at the end.
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        File.WriteAllLines(path, lines, Encoding.Default)
    End Sub

    ''' <summary>
    ''' key の行番号を返す(なければ -1)。last にはセクションの最後の空でない行(なければ -1)。
    ''' 名前の大文字小文字は区別しない。
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef last As Integer) As Integer
        Dim i As Integer
        Dim s As String
        Dim inSection As Boolean = False

        last = -1
        For i = 0 To lines.Count - 1
            s = lines(i).Trim()
            ' Every header resets inSection, so a key that sits under a later section is never
            ' matched.
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then
                inSection = String.Compare(s.Substring(1, s.Length - 2).Trim(), section, True) = 0
                If inSection Then last = i
            ElseIf inSection AndAlso s <> "" Then
                last = i
                If s.Contains("=") AndAlso String.Compare(s.Substring(0, s.IndexOf("=")).Trim(), key, True) = 0 Then Return i
            End If
        Next
        Return -1
    End Function
End Module
