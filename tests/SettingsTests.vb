''' <summary>
''' The settings window and the document windows, from the main window's menus.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsSavedInOneRunAreThereInTheNext_WrongValuesRefused()
        Prepare()
        Using main As frmMainWindow = StartMain()
            ' mySettings is read only after the click, so the menu item is what makes the window
            ' available and visible.
            main.mnuSettings.PerformClick()
            Dim settings As frmSettings = main.mySettings
            Assert.True(settings.Visible)
            ' "12A" has the wrong length, so the length message is the one that shows on the text
            ' box.
            settings.txtOddelenie.Text = "12A"
            settings.btnOddelenieAdd.PerformClick()
            Assert.StartsWith("Nesprávna dĺžka kódu oddelenia", settings.errSettings.GetError(settings.txtOddelenie))
            settings.txtOddelenie.Text = "003101"
            settings.btnOddelenieAdd.PerformClick()
            ' Prepare writes 001101 and 002101. Removing 001101 and adding 003101 leaves the pair
            ' that the second run checks.
            settings.lstOddelenia.SelectedItem = "001101"
            settings.btnOddelenieRemove.PerformClick()
            ' "X1" fails the PZS check, so Save leaves an error on the box before the valid value
            ' is saved.
            settings.txtPZS.Text = "X1"
            settings.btnSave.PerformClick()
            Assert.NotEqual("", settings.errSettings.GetError(settings.txtPZS))
            settings.txtPZS.Text = "N54321"
            settings.btnSave.PerformClick()
            ' Close only hides this window, as the two asserts show.
            settings.Close()
            Assert.False(settings.IsDisposed)
            Assert.False(settings.Visible)
        End Using
        Using main As frmMainWindow = StartMain()
            Assert.Equal("N54321", main.mySettings.txtPZS.Text)
            Assert.Equal({"002101", "003101"}, main.mySettings.lstOddelenia.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub DocumentsOpenFromTheMenuWithTheirText()
        Prepare()
        Using main As frmMainWindow = StartMain()
            main.mnuRozhranie.PerformClick()
            ' Both menu items show their text in the same myRozhranie window, and the second
            ' replaces the first.
            Assert.Contains("901", main.myRozhranie.txtDocument.Text)
            main.mnuSupisZmien.PerformClick()
            Assert.Contains("2.35", main.myRozhranie.txtDocument.Text)
        End Using
    End Sub

End Class
