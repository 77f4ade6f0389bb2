''' <summary>
''' The Info menu's windows and File > All Windows.
''' </summary>
Public Class InfoTests
    Inherits ProgramTest

    <Fact>
    Public Sub AboutProgramSwapsPicturesAndOpensSpecialStates()
        StartProgram().mnuI_A_Program.PerformClick()
        Dim f = frmInfoAboutProgram_1
        Assert.True(f.picProgram.Visible)
        Assert.False(f.picLordavan.Visible)
        ' Each click on the shown picture hides it and shows the other one.
        Click(f.picProgram)
        Assert.True(f.picLordavan.Visible)
        Assert.False(f.picProgram.Visible)
        Click(f.picLordavan)
        Assert.True(f.picProgram.Visible)
        ' Swapping back to picProgram has opened Special States; that window is kept to check what
        ' a second swap does.
        Dim First = frmSpecialStates_1
        Assert.True(First.Visible)
        Click(f.picProgram)
        Click(f.picLordavan)
        ' A second full swap closes the Special States window the first swap opened and puts a new
        ' one in frmSpecialStates_1.
        Assert.True(First.IsDisposed)
        Assert.True(frmSpecialStates_1.Visible)
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutLordavanAboutAuthorAndLicenseOpenAndClose()
        Dim b = StartProgram()
        b.mnuI_A_Lordavan.PerformClick()
        Assert.NotEqual("", frmInfoAboutLordavan_1.lblWebPage.Text)
        frmInfoAboutLordavan_1.btnOK.PerformClick()
        Assert.True(frmInfoAboutLordavan_1.IsDisposed)

        b.mnuI_A_Author.PerformClick()
        Assert.True(frmInfoAboutAuthor_1.Visible)
        frmInfoAboutAuthor_1.btnOK.PerformClick()
        Assert.True(frmInfoAboutAuthor_1.IsDisposed)

        b.mnuI_License.PerformClick()
        Dim f = frmInfoLicense_1
        Assert.NotEqual("", f.lblLicense.Text)
        Click(f.lblLicense)
        ' A click on the license text hides the window without disposing it, and the menu then
        ' shows it again.
        Assert.False(f.Visible)
        Assert.False(f.IsDisposed)
        b.mnuI_License.PerformClick()
        frmInfoLicense_1.btnOK.PerformClick()
        Assert.True(frmInfoLicense_1.IsDisposed)
    End Sub

    <Fact>
    Public Sub AllWindowsOpensEveryOptionsWindow()
        StartProgram().mnuF_AllWindows.PerformClick()
        ' File > All Windows makes each of these six windows visible at once.
        Dim Windows() As Form = {frmSpecialStates_1, frmOptionsBoard_1, frmOptionsCells_1, frmOptionsStates_1, frmOptionsDisplay_1, frmOptionsTime_1}
        For Each w In Windows
            Assert.True(w.Visible, w.Name)
        Next
    End Sub
End Class
