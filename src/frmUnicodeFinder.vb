' Splits the typed text into Unicode code points and shows each one three ways: as the character
' itself, in decimal and in hexadecimal, joined by " + ". Loading fills the font list from the
' installed families. Choosing a family or size changes the input box's font. Clear empties every
' box and returns focus to the input.
Imports System.Text

Public Class frmUnicodeFinder

    Private Sub frmUnicodeFinder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim installedFonts As New ArrayList
        installedFonts.AddRange(FontFamily.Families)

        For iFont As Integer = 0 To installedFonts.Count - 1
            Dim sFontName As String = installedFonts.Item(iFont).ToString
            ' FontFamily.ToString gives text such as "[FontFamily: Name=Arial]", so this keeps
            ' what follows "=" and drops the closing bracket, leaving "Arial".
            sFontName = sFontName.Substring(sFontName.IndexOf("=") + 1, sFontName.Length - 2 - sFontName.IndexOf("="))
            cboFontSource.Items.Add(sFontName)
        Next

        ' If that family is not installed, IndexOf returns -1 and no family is selected.
        cboFontSource.SelectedIndex = cboFontSource.Items.IndexOf("Times New Roman")
        txtInput.Select()

    End Sub

    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        Dim iIndex As Integer
        ' The appended space is always the last code point shown, so input "A" gives "65 + 32" and
        ' "41 + 20".
        Dim sInput As String = Me.txtInput.Text & " "
        Dim sbDecimal As New StringBuilder()
        Dim sbHexadecimal As New StringBuilder()
        Dim sbSplitChar As New StringBuilder()

        iIndex = 0
        Do While iIndex < sInput.Length
            ' A surrogate pair is read as one code point, so "😀" gives 128512 (1F600).
            Dim iCodePoint As Integer = Char.ConvertToUtf32(sInput, iIndex)

            sbSplitChar.Append(Char.ConvertFromUtf32(iCodePoint))
            sbDecimal.Append(iCodePoint.ToString())
            sbHexadecimal.Append(iCodePoint.ToString("X"))

            ' No separator is added after the final UTF-16 unit.
            If iIndex < sInput.Length - 1 Then
                sbSplitChar.Append(" + ")
                sbDecimal.Append(" + ")
                sbHexadecimal.Append(" + ")
            End If

            ' A pair takes two UTF-16 units, so the index skips both to reach the next character.
            If Char.IsSurrogatePair(sInput, iIndex) Then
                iIndex += 2
            Else
                iIndex += 1
            End If

        Loop

        If sbSplitChar.ToString().EndsWith(" + ") Then
            txtSplitChar.Text = sbSplitChar.ToString().TrimEnd(" "c).TrimEnd("+"c)
            txtUnicodeDecimal.Text = sbDecimal.ToString().TrimEnd(" "c).TrimEnd("+"c)
            txtUnicodeHexaDecimal.Text = sbHexadecimal.ToString().TrimEnd(" "c).TrimEnd("+"c)

        Else
            txtSplitChar.Text = sbSplitChar.ToString()
            txtUnicodeDecimal.Text = sbDecimal.ToString()
            txtUnicodeHexaDecimal.Text = sbHexadecimal.ToString()
        End If

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtInput.Text = ""
        txtSplitChar.Text = ""
        txtUnicodeDecimal.Text = ""
        txtUnicodeHexaDecimal.Text = ""
        txtInput.Select()

    End Sub

    ''' <summary>
    ''' Handles both the family and the size control, so either change rebuilds the input font.
    ''' </summary>
    Private Sub cboFontSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFontSource.SelectedIndexChanged, fontSizeSource.ValueChanged
        ' With no family selected, the input keeps its family and takes the new size.
        Dim sFontName As String = txtInput.Font.Name
        If cboFontSource.SelectedIndex <> -1 Then sFontName = cboFontSource.SelectedItem.ToString
        txtInput.Font = New Font(sFontName, fontSizeSource.Value)

    End Sub

End Class
