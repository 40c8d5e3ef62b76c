' Forms want one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class frmUnicodeFinderTests

    <Fact>
    Public Sub Start_ListsInstalledFamiliesAndSelectsTimesNewRoman()
        ' Captured before the form exists, in FontFamily.Families order; the list must match it
        ' item for item, and if Times New Roman is absent IndexOf gives -1, so no selection is
        ' expected.
        Dim sNames As String() = FontFamily.Families.Select(Function(f) f.Name).ToArray()
        Using frm As New UnicodeFinder.frmUnicodeFinder
            frm.Show()
            Assert.Equal(sNames, frm.cboFontSource.Items.Cast(Of String)())
            Assert.Equal(Array.IndexOf(sNames, "Times New Roman"), frm.cboFontSource.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Find_SplitsByCodePointsWithValues()
        Using frm As New UnicodeFinder.frmUnicodeFinder
            frm.Show()
            ' Mixes a plain letter, U+00E9 and the surrogate pair for U+1F600, so each code point,
            ' not each UTF-16 unit, becomes one item: 128512 decimal is 1F600 hex.
            frm.txtInput.Text = "A" & ChrW(&HE9) & Char.ConvertFromUtf32(&H1F600) & "z"
            frm.cmdFind.PerformClick()
            ' The doubled space at the end is the " + " separator followed by the trailing space
            ' item (32, hex 20).
            Assert.Equal("A + " & ChrW(&HE9) & " + " & Char.ConvertFromUtf32(&H1F600) & " + z +  ", frm.txtSplitChar.Text)
            Assert.Equal("65 + 233 + 128512 + 122 + 32", frm.txtUnicodeDecimal.Text)
            Assert.Equal("41 + E9 + 1F600 + 7A + 20", frm.txtUnicodeHexaDecimal.Text)

            ' Empty input still shows the space that is always the last item.
            frm.txtInput.Text = ""
            frm.cmdFind.PerformClick()
            Assert.Equal(" ", frm.txtSplitChar.Text)
            Assert.Equal("32", frm.txtUnicodeDecimal.Text)
            Assert.Equal("20", frm.txtUnicodeHexaDecimal.Text)

            ' A lone high surrogate with no low partner; the ArgumentException is expected to
            ' escape through PerformClick.
            frm.txtInput.Text = ChrW(&HD83D)
            Assert.Throws(Of ArgumentException)(Sub() frm.cmdFind.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesInputAndResults()
        Using frm As New UnicodeFinder.frmUnicodeFinder
            frm.Show()
            frm.txtInput.Text = "abc"
            ' Find runs first so the result boxes hold text that Clear must then empty.
            frm.cmdFind.PerformClick()
            frm.cmdClear.PerformClick()
            Assert.Equal("", frm.txtInput.Text)
            Assert.Equal("", frm.txtSplitChar.Text)
            Assert.Equal("", frm.txtUnicodeDecimal.Text)
            Assert.Equal("", frm.txtUnicodeHexaDecimal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Font_ListAndSizeSetInputFont()
        Using frm As New UnicodeFinder.frmUnicodeFinder
            frm.Show()
            ' The last item is picked so the chosen family differs from the Times New Roman
            ' default when that is installed.
            frm.cboFontSource.SelectedIndex = frm.cboFontSource.Items.Count - 1
            frm.fontSizeSource.Value = 20
            Assert.Equal(frm.cboFontSource.Items(frm.cboFontSource.Items.Count - 1), frm.txtInput.Font.Name)
            Assert.Equal(20.0F, frm.txtInput.Font.Size)

            ' With no family selected the size still applies, to the family the input has.
            Dim sFamily As String = frm.txtInput.Font.Name
            ' A SelectedIndex of -1 leaves the combo box with no family selected.
            frm.cboFontSource.SelectedIndex = -1
            frm.fontSizeSource.Value = 30
            Assert.Equal(sFamily, frm.txtInput.Font.Name)
            Assert.Equal(30.0F, frm.txtInput.Font.Size)
        End Using
    End Sub

End Class
