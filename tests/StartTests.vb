''' <summary>
''' Checks the program's start and HomePage's menu entries. The application object runs under Drive
''' like any form, and menu clicks that open modal dialogs go through Later.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndStaysUpWithHomePageAsMainWindow()
        Dim shownAt As Date
        ' Runs the program's MyApplication with no arguments on Drive's thread, so its main form
        ' shows in that message loop.
        Drive(Sub() Call New Global.MyAccess.My.MyApplication().Run(New String() {}),
              Function()
                  If OpenForm(Of HomePage)() Is Nothing Then Return False
                  ' The next step waits two more seconds after this time, so the last step checks
                  ' that the page stayed open after start.
                  shownAt = Now
                  Return True
              End Function,
              Function() Now > shownAt.AddSeconds(2),
              Function()
                  Dim home = OpenForm(Of HomePage)()
                  Assert.True(home.Visible)
                  Assert.Equal("ماى اكسس", home.Text)
                  ' HomePanel holds the six article slots.
                  Assert.Equal(6, home.HomePanel.Controls.OfType(Of Panel)().Count())
                  Return True
              End Function)
    End Sub

    <Fact>
    Public Sub AboutMenuOpensAboutFrmWithNameAndVersion()
        Drive(Sub() Call New HomePage().ShowDialog(),
              Function() Later(Sub() OpenForm(Of HomePage)().Abouttab.PerformClick()),
              Function()
                  Dim about = OpenForm(Of AboutFrm)()
                  If about Is Nothing Then Return False
                  Assert.Equal("MyAccess", about.LabelProductName.Text)
                  Assert.Contains("1.0.0.0", about.LabelVersion.Text)
                  about.OKButton.PerformClick()
                  Return True
              End Function,
              Function() OpenForm(Of AboutFrm)() Is Nothing)
    End Sub

    <Fact>
    Public Sub NewArticleDialogShowsComputerAndUserNameAndOpensTerms()
        Drive(Sub() Call New HomePage().ShowDialog(),
              Function() Later(Sub() OpenForm(Of HomePage)().SendNewFrm.PerformClick()),
              Function()
                  Dim dialog = OpenForm(Of SendNewTopics)()
                  If dialog Is Nothing OrElse Not dialog.Visible Then Return False
                  ' The dialog shows the same computer and user names that Environment gives.
                  Assert.Equal(Environment.MachineName, dialog.PCName.Text)
                  Assert.Equal(Environment.UserName, dialog.UserName.Text)
                  Return Later(Sub() dialog.Button2.PerformClick())
              End Function,
              Function()
                  Dim terms = OpenForm(Of Condition)()
                  If terms Is Nothing Then Return False
                  ' The terms must mention 100, the same limit as the notes check in
                  ' SendNewTopicsTests.
                  Assert.Contains("100", terms.Terms.Text)
                  terms.CloseButton.PerformClick()
                  Return True
              End Function,
              Function() OpenForm(Of Condition)() Is Nothing)
    End Sub

    <Fact>
    Public Sub ResizingHomePageKeepsHomePanelCentred()
        Drive(Sub() Call New HomePage().ShowDialog(),
              Function()
                  Dim home = OpenForm(Of HomePage)()
                  home.WindowState = FormWindowState.Normal
                  home.Width = home.HomePanel.Width + 300
                  ' The form is 300 wider than the panel, so centring leaves 150 on each side.
                  Assert.Equal(150, home.HomePanel.Left)
                  Return True
              End Function)
    End Sub
End Class
