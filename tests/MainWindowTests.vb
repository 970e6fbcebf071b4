' The main window (frmProhibit): its menus, buttons, function keys and filters, driven as a user does.

Public Class MainWindowTests

    ''' <summary>
    ''' The main window every test in this class drives; it is read from Forms only after Fresh has
    ''' run in the constructor, so each test class instance gets the window as it stands after that
    ''' reset.
    ''' </summary>
    Private ReadOnly P As Global.sl2005k.frmProhibit

    ''' <summary>
    ''' Show comes before any test body, because the focus and Visible assertions below only hold on
    ''' a window that is on screen.
    ''' </summary>
    Public Sub New()
        Fresh()
        P = Forms.frmProhibit
        P.Show()
    End Sub

    ''' <summary>
    ''' Inclusive on both ends: Range(1, 8) asks Enumerable.Range for 8 values and gives 1 through
    ''' 8, and Range(5, 5) gives just 5; a Last below First makes the count negative, which
    ''' Enumerable.Range rejects with an ArgumentOutOfRangeException.
    ''' </summary>
    Private Function Range(ByVal First As Short, ByVal Last As Short) As Short()
        Return Enumerable.Range(First, Last - First + 1).Select(Function(i) CShort(i)).ToArray()
    End Function

    ''' <summary>Liste > new list, answered Yes; returns the .LST records.</summary>
    Private Function NewList() As List(Of String)
        ' The single "Yes" answers the confirmation, and the freshly written .LST is read back
        ' afterwards, so the caller compares the records in file order.
        Answering(Sub() P.mnuGenerateList.PerformClick(), "Yes")
        Return ReadColumns(".LST")
    End Function

    ''' <summary>Every six-number combination of the balls plus the bankers that Keep accepts, ascending.</summary>
    Private Function Expected(ByVal Balls() As Short, ByVal Bankers() As Short, ByVal Keep As Func(Of Integer(), Boolean)) As List(Of String)
        Dim Result As New List(Of String)
        ' An upper bound of 5 minus the banker count gives 6 minus that many free slots: with one
        ' banker, five numbers come from the balls and the banker makes the sixth.
        Dim Pick(5 - Bankers.Length) As Integer
        Dim Walk As Action(Of Integer, Integer) = Nothing
        Walk = Sub(Slot, From)
                   ' All slots are filled, so one candidate column is complete.
                   If Slot > Pick.Length - 1 Then
                       ' Sorting after adding the bankers puts them in place, e.g. picks 1,2,3,4,5
                       ' with banker 40 give "1,2,3,4,5,40", and Keep always sees an ascending
                       ' array.
                       Dim c() As Integer = Pick.Concat(Bankers.Select(Function(b) CInt(b))).OrderBy(Function(v) v).ToArray()
                       If Keep(c) Then Result.Add(String.Join(",", c))
                       Return
                   End If
                   ' Starting each slot one index past the previous pick makes the indices
                   ' strictly increasing, so each subset appears once, with no repeats or
                   ' reorderings, in index order; with ascending balls the list comes out
                   ' ascending, matching how the tests compare it to the written file.
                   For i As Integer = From To Balls.Length - 1
                       Pick(Slot) = Balls(i)
                       Walk(Slot + 1, i + 1)
                   Next
               End Sub
        ' With fewer balls than free slots the loop never reaches the last slot and the result
        ' stays empty.
        Walk(0, 0)
        Return Result
    End Function

    ''' <summary>
    ''' Only the numbers inside each record are sorted, e.g. "40,1,2,3,4,5" becomes "1,2,3,4,5,40";
    ''' the order of the records stays as written.
    ''' </summary>
    Private Function Sorted(ByVal Columns As List(Of String)) As List(Of String)
        Return Columns.Select(Function(c) String.Join(",", c.Split(","c).Select(Function(v) CInt(v)).OrderBy(Function(v) v))).ToList()
    End Function

    ''' <summary>
    ''' Intersect removes duplicates, so a number repeated in either array still counts once toward
    ''' the three.
    ''' </summary>
    Private Function Shared3(ByVal c() As Integer, ByVal ParamArray Other() As Integer) As Boolean
        Return c.Intersect(Other).Count() >= 3
    End Function

    ''' <summary>
    ''' Names are joined with their checked state and sorted, so the result does not depend on the
    ''' order in which FindAll walks the controls; two snapshots match only when every check box,
    ''' radio button and both sum boxes match.
    ''' </summary>
    Private Function Snapshot() As String
        Return String.Join(";", FindAll(Of CheckBox)(P).Select(Function(b) b.Name & "=" & b.Checked).Concat(
            FindAll(Of RadioButton)(P).Select(Function(b) b.Name & "=" & b.Checked)).Concat({P.Text1.Text, P.Text2.Text}).OrderBy(Function(s) s))
    End Function

    <Fact>
    Public Sub FilterSelectionIsSavedAndLoadedBackExactly()
        ' An unusual mix of filter settings, so a load that fell back to defaults would not
        ' reproduce it by chance.
        P.Option25.Checked = True : P.Check1_3.Checked = True : P.Check2n.Checked = True
        P.Check7.Checked = False : P.Check6_1.Checked = True : P.Check6_14.Checked = True
        P.Check6_3.Checked = False : P.Check6_12.Checked = False
        P.Check2_9.Checked = True : P.Option20.Checked = True : P.Option3.Checked = True
        P.Check3.Checked = False : P.Text1.Text = "90" : P.Text2.Text = "200"
        Dim Saved As String = Snapshot()
        ' F6 saves the filters; the answers accept the confirmation and then the notice.
        Answering(Sub() Press(P, Keys.F6), "Yes", "OK")
        ' These changes must all be undone by the load below, or the snapshots differ.
        P.Check1_3.Checked = False : P.Check1_5.Checked = True : P.Check6_1.Checked = False : P.Check6_7.Checked = True
        P.Check2_9.Checked = False : P.Option22.Checked = True : P.Option10.Checked = True : P.Text1.Text = "21"
        Answering(Sub() Press(P, Keys.F5), "Yes", "OK")
        Assert.Equal(Saved, Snapshot())
        ' Besides round-tripping, the saved filter file must have exactly this size.
        Assert.Equal(174, FileLen(DataFile(".FLT")))
    End Sub

    <Fact>
    Public Sub NewListWithoutFiltersHoldsEveryCombinationAndKeepsTheOldList()
        ' A previous list is in place so the test can check that it is moved aside rather than
        ' lost.
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        LoadBalls(Range(1, 8))
        ' With RadioButton1, Command1 builds a new list; the elimination test uses RadioButton2 on
        ' the same button.
        P.RadioButton1.Checked = True
        Answering(Sub() P.Command1.PerformClick(), "Yes")
        ' With the starting settings nothing is rejected, so all 28 six-number choices from 1..8
        ' are expected, in ascending order.
        Assert.Equal(Expected(Range(1, 8), {}, Function(c) True), ReadColumns(".LST"))
        ' The earlier single record reappears in .OLD.
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".OLD"))
    End Sub

    <Fact>
    Public Sub NewListWithBankersAndAResultFilterKeepsTheBankerInEveryRecord()
        WriteColumns(".RES", {1, 2, 3, 20, 21, 22})
        ' Ball 40 is a banker, so each expected column is five of 1..9 plus 40.
        LoadBalls(Range(1, 9), {40})
        P.Option19.Checked = True
        ' Sorted is applied before comparing, so the numbers inside a record may be in any order.
        Dim Written As List(Of String) = Sorted(NewList())
        ' There are 126 ways to choose five of 1..9; the 15 that hold all of 1, 2 and 3 share
        ' three numbers with the result and are dropped, leaving 111.
        Assert.Equal(111, Written.Count)
        Assert.Equal(Expected(Range(1, 9), {40}, Function(c) Not Shared3(c, 1, 2, 3, 20, 21, 22)), Written)
    End Sub

    <Fact>
    Public Sub NewListAppliesEachKindOfFilter()
        Dim Bag() As Short = Range(1, 12)
        LoadBalls(Bag)
        ' odd/even: exactly three odd numbers
        P.Check7.Checked = False
        ' Clearing the other odd-count boxes leaves Check6_4 as the only allowed count.
        For Each b As CheckBox In {P.Check6_1, P.Check6_2, P.Check6_3, P.Check6_5, P.Check6_6, P.Check6_7}
            b.Checked = False
        Next
        P.Check6_4.Checked = True
        Assert.Equal(Expected(Bag, {}, Function(c) c.Count(Function(v) v Mod 2 = 1) = 3), NewList())
        ' Each block restores its control afterwards, so the next comparison sees only its own
        ' filter.
        P.Check7.Checked = True
        ' sum range
        P.Check3.Checked = False : P.Text1.Text = "30" : P.Text2.Text = "35"
        ' Bounds are inclusive: 1,2,3,4,8,12 sums to 30 and is kept, while 1,2,3,4,5,6 sums to 21
        ' and is dropped.
        Assert.Equal(Expected(Bag, {}, Function(c) c.Sum() >= 30 And c.Sum() <= 35), NewList())
        P.Check3.Checked = True
        ' decade grid: at most four numbers from 1-9
        P.Check6.Checked = False
        Assert.Equal(Expected(Bag, {}, Function(c) c.Count(Function(v) v < 10) <= 4), NewList())
        P.Check6.Checked = True
        ' arithmetic progression: no three numbers n, n+1, n+2
        P.Option24.Checked = True : P.Check1_0.Checked = True
        ' A column holding 3, 4 and 5, for example, is dropped.
        Assert.Equal(Expected(Bag, {}, Function(c) Not c.Any(Function(v) c.Contains(v + 1) And c.Contains(v + 2))), NewList())
        P.Option1.Checked = True
        ' prohibited pair 1-2 from the .YS2 file
        WriteShorts(".YS2", 52)
        ' The .YS2 file is only used while Check4 is on, and it is turned off again after the
        ' comparison.
        P.Check4.Checked = True
        Assert.Equal(Expected(Bag, {}, Function(c) Not (c.Contains(1) And c.Contains(2))), NewList())
        P.Check4.Checked = False
        ' repeat ban: a later column sharing three numbers with a kept one is dropped
        P.Option2.Checked = True
        ' The greedy pass depends on order: 1,2,3,4,5,6 is kept first, and 1,2,3,4,5,7, which
        ' shares five numbers with it, is then dropped.
        Dim Kept As New List(Of Integer())
        For Each c As String In Expected(Bag, {}, Function(x) True)
            Dim v() As Integer = c.Split(","c).Select(Function(s) CInt(s)).ToArray()
            If Not Kept.Any(Function(k) k.Intersect(v).Count() >= 3) Then Kept.Add(v)
        Next
        ' The program's list must match this pass exactly, both in which columns survive and in
        ' their order.
        Assert.Equal(Kept.Select(Function(k) String.Join(",", k)).ToList(), NewList())
    End Sub

    <Theory>
    <InlineData(".RES", "Option19")>
    <InlineData(".OKL", "Option14")>
    <InlineData(".YSK", "Option6")>
    Public Sub NewListDropsColumnsSimilarToAFile(ByVal Extension As String, ByVal OptionName As String)
        WriteColumns(Extension, {1, 2, 3, 20, 21, 22})
        LoadBalls(Range(1, 9))
        ' Selecting the option by name lets one body serve all three files.
        DirectCast(FindAll(Of RadioButton)(P).First(Function(o) o.Name = OptionName), RadioButton).Checked = True
        ' Of the 84 columns from 1..9, the 20 that contain 1, 2 and 3 are dropped, leaving 64.
        Assert.Equal(Expected(Range(1, 9), {}, Function(c) Not Shared3(c, 1, 2, 3, 20, 21, 22)), NewList())
    End Sub

    <Fact>
    Public Sub PrimeRuleRejectsAColumnWithoutAPrime()
        ' Of these seven balls, 2 is the only prime.
        Dim Bag() As Short = {1, 2, 4, 6, 8, 9, 10}
        LoadBalls(Bag)
        P.Check2_9.Checked = True
        ' A column must contain 2: leaving out one of the other six balls gives the six columns
        ' counted next.
        Assert.Equal(Expected(Bag, {}, Function(c) c.Contains(2)), NewList())
        Assert.Equal(6, ReadColumns(".LST").Count)
    End Sub

    <Fact>
    Public Sub EliminatingTheListAppliesFiltersBagAndBankers()
        ' The third record lacks banker 1 and the fourth holds 40, which is outside the bag, so
        ' only the first two should survive.
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {1, 2, 3, 4, 5, 7}, {2, 3, 4, 5, 6, 7}, {1, 2, 3, 4, 5, 40})
        LoadBalls(Range(1, 7), {1})
        P.RadioButton2.Checked = True
        ' RadioButton2 switches Command1 to eliminate the existing list; two confirmations are
        ' answered.
        Answering(Sub() P.Command1.PerformClick(), "Yes", "Yes")
        Assert.Equal({"1,2,3,4,5,6", "1,2,3,4,5,7"}, ReadColumns(".LST"))
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {1, 2, 3, 4, 5, 7}, {2, 3, 4, 5, 6, 7})
        ' Setting both bounds to 21 keeps only 1..6, whose sum is 21; 1,2,3,4,5,7 sums to 22.
        P.Check3.Checked = False : P.Text1.Text = "21" : P.Text2.Text = "21"
        ' The menu route reaches the same elimination, with its second prompt answered No this
        ' time.
        Answering(Sub() P.mnuEliminateList.PerformClick(), "Yes", "No")
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".LST"))
    End Sub

    <Fact>
    Public Sub ListIsShownAndDeleted()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        ' The button and F2 must both open the list window; it is closed between checks so the
        ' second Visible check proves something.
        P.Command2.PerformClick()
        Assert.True(Forms.frmComLst.Visible)
        Forms.frmComLst.Close()
        Press(P, Keys.F2)
        Assert.True(Forms.frmComLst.Visible)
        Forms.frmComLst.Close()
        Answering(Sub() P.mnuDeleteList.PerformClick(), "Yes")
        Assert.False(File.Exists(DataFile(".LST")))
    End Sub

    ''' <summary>
    ''' Exactly six texts are expected; fewer would throw an IndexOutOfRangeException.
    ''' </summary>
    Private Sub Type(ByVal ParamArray Numbers() As String)
        Dim Boxes() As TextBox = {P.Text3_0, P.Text3_1, P.Text3_2, P.Text3_3, P.Text3_4, P.Text3_5}
        For i As Integer = 0 To 5
            Boxes(i).Text = Numbers(i)
        Next
    End Sub

    <Fact>
    Public Sub OneCombinationIsTestedSavedAndCleared()
        ' The prime rule is on, so only the last message changes between the first two columns:
        ' with 10 no prime is present, while 11 is prime.
        P.Check2_9.Checked = True
        Type("1", "4", "6", "8", "9", "10")
        Assert.Contains("uygun değil", Answering(Sub() P.Command8.PerformClick(), "Yes").Last())
        Type("1", "4", "6", "8", "9", "11")
        Assert.Contains("koşullara uygun.", Answering(Sub() Press(P, Keys.F9), "Yes").Last())
        Type("1", "4", "6", "8", "9", "50")
        ' With no answers given, the first message is the one naming the sixth box, whose 50 is
        ' rejected.
        Assert.Contains("6. kutudaki sayı geçerli değil", Answering(Sub() P.mnuTestDoIt.PerformClick())(0))
        Type("1", "4", "6", "8", "4", "11")
        ' The repeated 4 is reported with the positions of both boxes.
        Assert.Contains("5. kutudaki sayı 2. kutudaki ile aynı", Answering(Sub() P.Command8.PerformClick())(0))
        Type("3", "4", "6", "8", "9", "11")
        ' Command9 appends the typed column to .OKL once confirmed.
        Answering(Sub() P.Command9.PerformClick(), "Yes")
        Assert.Equal({"3,4,6,8,9,11"}, ReadColumns(".OKL"))
        ' The menu item and Command10 below both clear the boxes, checked on different boxes.
        P.mnuTestNewColumn.PerformClick()
        Assert.Equal("", P.Text3_0.Text & P.Text3_5.Text)
        Type("1", "2", "3", "4", "5", "6")
        P.Command10.PerformClick()
        Assert.Equal("", P.Text3_2.Text)
    End Sub

    <Fact>
    Public Sub RandomCombinationTakesSixDifferentBallsFromTheBag()
        ' These seven are spaced apart, so six distinct values all drawn from this set show that a
        ' draw from the bag took place without repeats.
        LoadBalls({3, 7, 11, 15, 19, 23, 27})
        Answering(Sub() P.mnuTestShowRndColumn.PerformClick())
        Dim Shown() As Integer = {P.Text3_0, P.Text3_1, P.Text3_2, P.Text3_3, P.Text3_4, P.Text3_5}.Select(Function(b As TextBox) CInt(b.Text)).ToArray()
        Assert.Equal(6, Shown.Distinct().Count())
        Assert.All(Shown, Sub(v) Assert.Contains(v, {3, 7, 11, 15, 19, 23, 27}))
    End Sub

    <Fact>
    Public Sub BallsAreLoadedShownSelectedAndSaved()
        LoadBalls(Range(1, 10), {20, 30})
        ' Element 0 holds the count: ten balls and two bankers.
        Assert.Equal(10, Global.sl2005k.Main.Bag(0))
        Assert.Equal(2, Global.sl2005k.Main.Banko(0))
        P.mnuShowBag.PerformClick()
        Assert.True(Forms.frmBalls.Visible)
        P.mnuShowBanko.PerformClick()
        Assert.True(Forms.frmBanko.Visible)
        ' Selecting all balls sets the count to 49 and leaves no bankers.
        Answering(Sub() P.mnuSelectAllBalls.PerformClick())
        Assert.Equal(49, Global.sl2005k.Main.Bag(0))
        Assert.Equal(0, Global.sl2005k.Main.Banko(0))
        ' saving with no bankers over a file that held bankers leaves none to load back
        Answering(Sub() P.mnuSaveBalls.PerformClick(), "Yes")
        Answering(Sub() P.mnuLoadBalls.PerformClick(), "Yes")
        Assert.Equal(49, Global.sl2005k.Main.Bag(0))
        Assert.Equal(0, Global.sl2005k.Main.Banko(0))
    End Sub

    <Fact>
    Public Sub ResultsAreAppliedToTheBagAndTheBankers()
        ' Ball 1 appears in both results.
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6}, {1, 2, 3, 7, 8, 9})
        Answering(Sub() P.mnuApplyBag.PerformClick(), "Yes")
        Dim Bag As Short() = Global.sl2005k.Main.Bag
        ' Only a range is checked for the size of the bag, not an exact count.
        Assert.InRange(Bag(0), 32, 36)
        ' The balls sit in elements 1 through Bag(0), so skipping the count and taking that many
        ' searches only them.
        Assert.DoesNotContain(CShort(1), Bag.Skip(1).Take(Bag(0)))
        Answering(Sub() P.mnuApplyBanko.PerformClick(), "Yes")
        Assert.InRange(Global.sl2005k.Main.Banko(0), 1, 5)
    End Sub

    <Theory>
    <InlineData(".RES", "mnuRepetitions", 0)>
    <InlineData(".LST", "mnuLstRepetitions", 1)>
    <InlineData(".OKL", "mnuOKLRepetitions", 2)>
    Public Sub RepetitionStatisticsOpenForTheirFile(ByVal Extension As String, ByVal Item As String, ByVal Kind As Short)
        ' Three records whose only shared number is 1.
        WriteColumns(Extension, {1, 2, 3, 4, 5, 6}, {1, 2, 3, 7, 8, 9}, {1, 10, 11, 12, 13, 14})
        ' VB compiles WithEvents members into properties, so GetProperty finds the menu item by
        ' its name; one body then covers all three menus.
        Answering(Sub() DirectCast(P.GetType().GetProperty(Item, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(P), ToolStripMenuItem).PerformClick())
        Assert.True(Forms.frmRep.Visible)
        ' The kind recorded for the statistics window differs for each file: 0, 1 and 2.
        Assert.Equal(Kind, Global.sl2005k.Main.RTYPE)
        ' Bitis equals the three records written.
        Assert.Equal(3, Global.sl2005k.Main.Bitis)
    End Sub

    <Fact>
    Public Sub MenusAndButtonsOpenTheirWindowsAndHelp()
        ' Each entry pairs a way to open a window with the name of its Forms property; several
        ' entries reach the same window by button, menu or function key.
        Dim Opens As New List(Of Tuple(Of Action, String)) From {
            Tuple.Create(Of Action, String)(Sub() P.Command6.PerformClick(), "frmResults"),
            Tuple.Create(Of Action, String)(Sub() P.mnuShowRes.PerformClick(), "frmResults"),
            Tuple.Create(Of Action, String)(Sub() Press(P, Keys.F3), "frmResults"),
            Tuple.Create(Of Action, String)(Sub() P.Command5.PerformClick(), "frmOKLst"),
            Tuple.Create(Of Action, String)(Sub() P.mnuShowPlayingList.PerformClick(), "frmOKLst"),
            Tuple.Create(Of Action, String)(Sub() Press(P, Keys.F4), "frmOKLst"),
            Tuple.Create(Of Action, String)(Sub() P.mnuShowScores.PerformClick(), "frmScores"),
            Tuple.Create(Of Action, String)(Sub() P.Command4.PerformClick(), "frmYasak2"),
            Tuple.Create(Of Action, String)(Sub() P.mnuYasak2.PerformClick(), "frmYasak2"),
            Tuple.Create(Of Action, String)(Sub() Press(P, Keys.F7), "frmYasak2"),
            Tuple.Create(Of Action, String)(Sub() P.Command3.PerformClick(), "frmYSK6"),
            Tuple.Create(Of Action, String)(Sub() P.mnuYasak6.PerformClick(), "frmYSK6"),
            Tuple.Create(Of Action, String)(Sub() Press(P, Keys.F8), "frmYSK6")}
        ' The windows are opened over files that each hold a record.
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6})
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        For Each o In Opens
            Answering(o.Item1)
            ' CallByName reads the default instance property by name, so the loop needs no case
            ' for each form.
            Dim f As Form = CallByName(Forms, o.Item2, CallType.Get)
            Assert.True(f.Visible, o.Item2)
            ' Closing before the next entry means a window left open by an earlier route cannot
            ' satisfy a later check.
            f.Close()
        Next
        ' Each help route must show at least one message, and the first one must not be empty.
        For Each Help As Action In {Sub() P.mnuPurpose.PerformClick(), Sub() P.mnuMeanings.PerformClick(), Sub() P.mnuFunctionKeys.PerformClick(),
                                    Sub() P.mnuAbout.PerformClick(), Sub() P.mnuTavsiye.PerformClick(), Sub() Press(P, Keys.F10), Sub() Press(P, Keys.F11), Sub() Press(P, Keys.F12)}
            Assert.NotEmpty(Answering(Help)(0))
        Next
    End Sub

    <Fact>
    Public Sub ControlsKeepTheirRules()
        ' Each option enables or disables a particular set of check boxes, checked one option at a
        ' time.
        P.Option27.Checked = True
        Assert.False(P.Check1_9.Enabled)
        Assert.False(P.Check2n.Enabled)
        P.Option26.Checked = True
        Assert.True(P.Check1_10.Enabled)
        Assert.False(P.Check1_11.Enabled)
        P.Option25.Checked = True
        Assert.True(P.Check1_14.Enabled)
        Assert.False(P.Check1_15.Enabled)
        P.Option24.Checked = True
        Assert.True(P.Check3n.Enabled)
        ' the sum range stays inside 21..279
        P.Text1.Focus() : P.Text1.Text = "5" : P.Text2.Focus()
        Assert.Equal("21", P.Text1.Text)
        P.Text2.Text = "300" : P.Text1.Focus()
        Assert.Equal("279", P.Text2.Text)
        ' Enter moves to the next number box
        P.Text3_0.Focus()
        ' The handler is called directly with the Enter character, code 13.
        P.GetType().GetMethod("Text3_0_KeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(P, {P.Text3_0, New KeyPressEventArgs(ChrW(13))})
        Assert.True(P.Text3_1.Focused)
        ' the odd and even rows mirror each other
        P.Check6_2.Checked = True : P.Check6_13.Checked = True
        ' OnClick raises Click as a user's click would; afterwards Check6_13 must be cleared.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(P.Check6_2, {EventArgs.Empty})
        Assert.False(P.Check6_13.Checked)
    End Sub

    <Fact>
    Public Sub EscapeEndsTheProgram()
        ' The built program is run as a separate process under mono, so ending it cannot end the
        ' test run.
        Dim Exe As String = GetType(Global.sl2005k.frmProhibit).Assembly.Location
        Dim Start As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False, .WorkingDirectory = Environment.CurrentDirectory}
        Using Program As Process = Process.Start(Start)
            ' xdotool waits for a window whose name contains "Kombinat", and timeout caps that
            ' wait at 30 seconds; the window id is the first line of its output.
            Dim Search As Process = Process.Start(New ProcessStartInfo("timeout", "30 xdotool search --sync --name Kombinat") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Window As String = Search.StandardOutput.ReadLine()
            Search.WaitForExit()
            ' The window is activated before Escape is sent, so the key reaches the program.
            Process.Start("xdotool", "windowactivate --sync " & Window & " key Escape").WaitForExit()
            ' Passes only if the program exits within 15 seconds.
            Assert.True(Program.WaitForExit(15000))
        End Using
    End Sub

End Class
