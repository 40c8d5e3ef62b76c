' Forms want one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class frmUnicodeFinderTests

    <Fact>
    Public Sub Start_ListsInstalledFamiliesAndSelectsTimesNewRoman()
        Dim sNames As String() = FontFamily.Families.Select(Function(f) f.Name).ToArray()
        Using frm As New UnicodeFinder.frmUnicodeFinder
            frm.Show()
            Assert.Equal(sNames, frm.cboFontSource.Items.Cast(Of String)())
            Assert.Equal(Array.IndexOf(sNames, "Times New Roman"), frm.cboFontSource.SelectedIndex)
        End Using
    End Sub

End Class
