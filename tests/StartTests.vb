' The program's start: the main window as My.Application creates it, and every window opening.

Public Class StartTests

    ''' <summary>
    ''' xUnit creates a new instance of this class for every test, so Fresh runs before each test.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub MainWindowIsCreatedAndShownAsTheApplicationStartsIt()
        Dim App As New Global.sl2005k.My.MyApplication()
        ' OnCreateMainForm and MainForm are not public on the application object, so NonPublic
        ' reflection reaches them and invokes the same setup that startup runs.
        App.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
        Dim Main As Form = App.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App)
        ' Assert.Same checks that this is the same instance as Forms.frmProhibit, not just an
        ' equal one.
        Assert.Same(Forms.frmProhibit, Main)
        Main.Show()
        Assert.True(Main.Visible)
        Assert.Contains("Kombinatör", Main.Text)
    End Sub

    <Fact>
    Public Sub EveryWindowOpens()
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        ' These module fields are set once before the loop, so every window reads the same values.
        Global.sl2005k.Main.RTYPE = 0 : Global.sl2005k.Main.Baslama = 1 : Global.sl2005k.Main.Bitis = 3
        For Each Name As String In {"frmProhibit", "frmBalls", "frmBanko", "frmCLPrint", "frmComLst", "frmDCFilters", "frmOKLst", "frmOKPrint", "frmRep", "frmResults", "frmScores", "frmYS2Flt", "frmYSK6", "frmYasak2", "frmYskPrint"}
            ' If a name is misspelled, GetProperty returns Nothing and the GetValue call fails.
            Dim f As Form = Forms.GetType().GetProperty(Name).GetValue(Forms)
            Answering(Sub() f.Show())
            ' Passing Name as the message makes a failure report which window did not open.
            Assert.True(f.Visible, Name)
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub SelectedBallTurnsBold()
        Dim Balls As Form = Forms.frmBalls
        Balls.Show()
        Dim Ball As Button = Forms.frmBalls.cmdBall_7
        Ball.PerformClick()
        Assert.True(Ball.Font.Bold)
        ' The second click undoes the first, which shows that clicking toggles the bold state.
        Ball.PerformClick()
        Assert.False(Ball.Font.Bold)
    End Sub

    <Fact>
    Public Sub ResultsWindowShowsAStoredResultInItsSixBoxes()
        WriteColumns(".RES", {3, 14, 22, 31, 40, 49})
        Forms.frmResults.Show()
        Dim Boxes As New List(Of String)
        For i As Short = 0 To 5
            Boxes.Add(Forms.frmResults.Text1(i).Text)
        Next
        Assert.Equal("3,14,22,31,40,49", String.Join(",", Boxes))
        ' This repeats the check through the named controls, proving that Text1(i) maps to
        ' _Text1_i.
        Assert.Equal("3,14,22,31,40,49", String.Join(",", {Forms.frmResults._Text1_0.Text, Forms.frmResults._Text1_1.Text, Forms.frmResults._Text1_2.Text, Forms.frmResults._Text1_3.Text, Forms.frmResults._Text1_4.Text, Forms.frmResults._Text1_5.Text}))
        ' In the list, 3 is shown as " 03": each number is padded to two digits and has a leading
        ' space.
        Assert.StartsWith(" 03, 14, 22, 31, 40, 49", CStr(Forms.frmResults.List1.Items(0)))
    End Sub

End Class
