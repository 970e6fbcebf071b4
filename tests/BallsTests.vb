' The bag table (frmBalls) and the banker table (frmBanko), driven as a user runs them.
Imports Main = sl2005k.Main

Public Class BallsTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so Fresh runs before every test:
    ''' open windows close, Bag and Banko are zeroed and a new empty data folder becomes current, so
    ''' no file or list leaks between tests.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    ' ---- frmBalls: 6/49 Top Seçme Tablosu [ Torba ] ----

    <Fact>
    Public Sub BallClicksSelectAndClearAndUygulaMakesTheBagWithoutBankers()
        ' Banker 7 is set before the window opens, and ball 7 is then clicked too, so applying
        ' must drop it: 3, 7, 12 marked, with 20 toggled off, becomes the bag 3,12.
        SetList(Main.Banko, 7)
        ShowBalls()
        For Each n As Integer In {3, 7, 12, 20}
            Ball(n).PerformClick()
        Next
        ' A selected ball is bold on the Window colour; a second click returns it to plain on the
        ' Control colour, and Marked checks both properties.
        Assert.True(Ball(20).Font.Bold)
        Assert.Equal(SystemColors.Window, Ball(20).BackColor)
        Ball(20).PerformClick()
        Assert.False(Ball(20).Font.Bold)
        Assert.Equal(SystemColors.Control, Ball(20).BackColor)
        Assert.Equal("3,7,12", Marked())
        ' Command1 writes only the marked balls that are not bankers into Main.Bag and re-marks
        ' the screen to match, so 7 disappears from both.
        Forms.frmBalls.Command1.PerformClick()
        Assert.Equal("3,12", GetList(Main.Bag))
        Assert.Equal("3,12", Marked())
    End Sub

    <Fact>
    Public Sub OpeningShowsTheCurrentBagWithoutBankers()
        ' Opening the window alone already takes bankers out of the bag: Main.Bag itself changes
        ' from 3,7,12 to 3,12, not just the display.
        SetList(Main.Bag, 3, 7, 12)
        SetList(Main.Banko, 7)
        ShowBalls()
        Assert.Equal("3,12", Marked())
        Assert.Equal("3,12", GetList(Main.Bag))
    End Sub

    <Fact>
    Public Sub KayitlaAsksThenSavesTheSelectedBallsToTheDatFile()
        ShowBalls()
        For Each n As Integer In {5, 9, 44}
            Ball(n).PerformClick()
        Next
        ' Answering "No" declines the only prompt (Single proves no second box), and no .DAT file
        ' is created.
        Dim Shown As List(Of String) = Answering(Sub() Forms.frmBalls.mnuKayitla.PerformClick(), "No")
        Assert.Contains("kayıtlamak istiyormusunuz", Shown.Single())
        Assert.False(File.Exists(DataFile(".DAT")))
        ' F3 triggers the same save as the menu item; after "Yes" a second box confirms, so
        ' Shown(1) is checked.
        Shown = Answering(Sub() Press(Forms.frmBalls, Keys.F3), "Yes")
        Assert.Contains("kayıtlandı", Shown(1))
        ' The bag part is a fixed 50 records: element 0 holds the count, then up to 49 numbers,
        ' then zeros, so 5,9,44 gives 3,5,9,44,0,... with 50 shorts in all.
        Dim Records As Short() = ReadShorts(".DAT")
        Assert.Equal(50, Records.Count)
        Assert.Equal("3,5,9,44,0", String.Join(",", Records.Take(5)))
        Assert.Equal("5,9,44", GetList(Main.Bag))
    End Sub

    <Fact>
    Public Sub YukleAsksThenLoadsTheBagUpToTheFirstBadNumberWithoutBankers()
        ' The records are count 5, then 3,7,12,60,9. Loading stops at 60 because it lies outside
        ' 1..49, so 3,7,12 are kept and banker 7 is then removed, giving 3,12. A file shorter than
        ' 50 records still loads.
        WriteShorts(".DAT", 5, 3, 7, 12, 60, 9)
        SetList(Main.Banko, 7)
        ShowBalls()
        Ball(40).PerformClick()
        ' Command3 is the load button; declining leaves the screen as it was, with 40 still
        ' marked.
        Answering(Sub() Forms.frmBalls.Command3.PerformClick(), "No")
        Assert.Equal("40", Marked())
        Dim Shown As List(Of String) = Answering(Sub() Forms.frmBalls.mnuYukle.PerformClick(), "Yes")
        Assert.Contains("yüklemek istiyormusunuz", Shown.Single())
        Assert.Equal("3,12", GetList(Main.Bag))
        Assert.Equal("3,12", Marked())
    End Sub

    <Fact>
    Public Sub YukleWarnsOfADamagedFileAndKeepsTheBag()
        SetList(Main.Bag, 8, 9)
        ShowBalls()
        ' The count is 3 but only two numbers follow, so the load reports a damaged file in the
        ' second box and keeps both the bag and the marks at 8,9, which the window showed on
        ' opening.
        WriteShorts(".DAT", 3, 1, 2)
        Dim Shown As List(Of String) = Answering(Sub() Press(Forms.frmBalls, Keys.F2), "Yes")
        Assert.Contains("dosyası bozuk", Shown(1))
        Assert.Equal("8,9", GetList(Main.Bag))
        Assert.Equal("8,9", Marked())
    End Sub

    <Fact>
    Public Sub HepsiniSecAndHicbiriniSecmeMarkAllAndNoneOnScreenOnly()
        SetList(Main.Bag, 8)
        ShowBalls()
        ' F4 and F5 and the two menu items mark all or none on screen only; nothing is applied, so
        ' Main.Bag stays 8.
        Press(Forms.frmBalls, Keys.F4)
        Assert.Equal(String.Join(",", Enumerable.Range(1, 49)), Marked())
        Press(Forms.frmBalls, Keys.F5)
        Assert.Equal("", Marked())
        Forms.frmBalls.mnuHepsi.PerformClick()
        Assert.Equal(49, Marked().Split(","c).Length)
        Forms.frmBalls.mnuHicbiri.PerformClick()
        Assert.Equal("", Marked())
        Assert.Equal("8", GetList(Main.Bag))
    End Sub

    <Fact>
    Public Sub F9ShowsNoOneOrSeveralBankers()
        ShowBalls()
        ' Three wordings are used for zero, one and several bankers; with no answers queued,
        ' Answering closes each box with OK.
        Assert.Equal("Banko top yok !", Answering(Sub() Press(Forms.frmBalls, Keys.F9)).Single())
        SetList(Main.Banko, 7)
        Assert.Equal("Banko top = 7", Answering(Sub() Press(Forms.frmBalls, Keys.F9)).Single())
        SetList(Main.Banko, 7, 12, 30)
        Assert.Equal("Banko toplar = 7 , 12 , 30", Answering(Sub() Press(Forms.frmBalls, Keys.F9)).Single())
    End Sub

    <Fact>
    Public Sub BallsHelpKeysAndClosing()
        Dim Balls As Form = ShowBalls()
        ' F10 and F11 and the two menu items show the same help texts. Escape, Command2 and
        ' mnuKapat each hide the window, so ShowBalls is called again before each closing path is
        ' tried.
        Assert.StartsWith("Torba Menüsü FONKSİYON TUŞLARI", Answering(Sub() Press(Balls, Keys.F10)).Single())
        Assert.StartsWith("'TORBA'", Answering(Sub() Press(Balls, Keys.F11)).Single())
        Assert.StartsWith("Torba Menüsü", Answering(Sub() Forms.frmBalls.mnuFunctionKeys.PerformClick()).Single())
        Assert.StartsWith("'TORBA'", Answering(Sub() Forms.frmBalls.mnuNasil.PerformClick()).Single())
        Press(Balls, Keys.Escape)
        Assert.False(Balls.Visible)
        Balls = ShowBalls()
        Forms.frmBalls.Command2.PerformClick()
        Assert.False(Balls.Visible)
        Balls = ShowBalls()
        Forms.frmBalls.mnuKapat.PerformClick()
        Assert.False(Balls.Visible)
    End Sub

    ' ---- frmBanko: Banko ----

    <Fact>
    Public Sub CountOptionsAndF4ToF9ShowThatManyBoxes()
        ' An empty banker list shows no boxes.
        Dim Banko As Form = ShowBanko()
        Assert.Equal(0, BankerBoxes().Count)
        ' Keys.F4 through Keys.F9 are consecutive values, so F4+Count picks counts 0 to 5, which
        ' tick Option1 to Option6 and show that many boxes.
        For Count As Integer = 0 To 5
            Press(Banko, Keys.F4 + Count)
            Assert.Equal(Count, BankerBoxes().Count)
            Assert.True(Forms.frmBanko.Controls("Option" & (Count + 1)).Checked)
        Next
        ' Clicking an option works like the key: Option3 shows 2 boxes, always one fewer than its
        ' number.
        Forms.frmBanko.Option3.PerformClick()
        Assert.Equal(2, BankerBoxes().Count)
    End Sub

    <Fact>
    Public Sub ABoxTakesOnly1To49AndEnterMovesOn()
        Dim Banko As Form = ShowBanko()
        Press(Banko, Keys.F6)
        Dim Box As TextBox = Forms.frmBanko.Text1_1
        ' Each rejected entry (0, 50, a letter, a lone minus or a negative number) empties the
        ' box.
        For Each Typed As String In {"0", "50", "x", "-", "-5"}
            Box.Text = Typed
            Assert.Equal("", Box.Text)
        Next
        ' A leading zero is stripped, so "07" reads back as "7".
        Box.Text = "07"
        Assert.Equal("7", Box.Text)
        Box.Text = "49"
        Assert.Equal("49", Box.Text)
        ' Enter moves focus to the next visible box and, from the last box, to Command1.
        Box.Focus()
        Enter(Box)
        Assert.Same(Forms.frmBanko.Text1_2, Banko.ActiveControl)
        Enter(Forms.frmBanko.Text1_2)
        Assert.Same(Forms.frmBanko.Command1, Banko.ActiveControl)
    End Sub

    <Fact>
    Public Sub UygulaMakesTheBankersAndTakesThemOutOfTheBag()
        ' F9 shows five boxes, filled with 5, a blank, 5, 12 and 44. Applying drops the blank and
        ' the repeat, giving 5,12,44. The bag loses 5 and 12, the count option is rewritten to
        ' Option4 (3 boxes), and the boxes are repacked without gaps.
        SetList(Main.Bag, 3, 5, 12, 20, 30)
        Dim Banko As Form = ShowBanko()
        Press(Banko, Keys.F9)
        Type("5", "", "5", "12", "44")
        Press(Banko, Keys.F1)
        Assert.Equal("5,12,44", GetList(Main.Banko))
        Assert.Equal("3,20,30", GetList(Main.Bag))
        Assert.True(Forms.frmBanko.Option4.Checked)
        Assert.Equal("5,12,44", String.Join(",", BankerBoxes().Select(Function(b) b.Text)))
    End Sub

    <Fact>
    Public Sub UygulaDropsRepeatsAndBlanksForEveryCount()
        Dim Banko As Form = ShowBanko()
        ' typed in the boxes, the bankers after Uygula, the count option
        For Each Case_ As String() In {New String() {"", "", "1"}, New String() {"9", "9", "1"}, New String() {",9", "9", "2"},
                                       New String() {"9,9", "9", "2"}, New String() {"6,,8", "6,8", "3"}, New String() {",4,4", "4", "3"},
                                       New String() {"1,1,,2", "1,2", "4"}, New String() {",3,,3,7", "3,7", "5"},
                                       New String() {"4,5,6,4,5", "4,5,6", "5"}, New String() {"", "", "0"}}
            ' Case_(2) is the box count: F4 plus the count selects it. Split turns the typed text
            ' into one entry per box, so an empty entry is a blank box. For example ",9" with
            ' count 2 fills "" and "9", giving the single banker 9. The last case, with count 0,
            ' has no boxes and gives an empty list.
            Press(Banko, Keys.F4 + CInt(Case_(2)))
            Type(Case_(0).Split(","c))
            Forms.frmBanko.mnuUygula.PerformClick()
            Assert.Equal(Case_(1), GetList(Main.Banko))
        Next
    End Sub

    <Fact>
    Public Sub KayitlaAsksThenSavesTheBankersAfterTheBagRecords()
        ' F7 gives three boxes; 8, 8, 21 will be saved as the bankers 8,21.
        Dim Banko As Form = ShowBanko()
        Press(Banko, Keys.F7)
        Type("8", "8", "21")
        Answering(Sub() Press(Banko, Keys.F3), "No")
        Assert.False(File.Exists(DataFile(".DAT")))
        Dim Shown As List(Of String) = Answering(Sub() Forms.frmBanko.Command4.PerformClick(), "Yes")
        Assert.Contains("kayıtlamak istiyormusunuz", Shown(0))
        Assert.Contains("kayıtlandı", Shown(1))
        Dim Records As Short() = ReadShorts(".DAT")
        ' With an empty bag the first 50 records are all zero, and the banker part follows at
        ' record 50: count 2, then 8 and 21, for 53 shorts in all.
        Assert.Equal(53, Records.Count)
        Assert.True(Records.Take(50).All(Function(r) r = 0))
        Assert.Equal("2,8,21", String.Join(",", Records.Skip(50)))
        Assert.Equal("8,21", GetList(Main.Banko))
    End Sub

    <Fact>
    Public Sub YukleAsksThenLoadsTheBankersAndTakesThemOutOfTheBag()
        ' New Short(49) {} has 50 zero elements, filling the bag part, so the banker count 2 and
        ' the numbers 11 and 30 land at records 50 to 52.
        WriteShorts(".DAT", New Short(49) {}.Concat({CShort(2), CShort(11), CShort(30)}).ToArray())
        SetList(Main.Bag, 10, 11, 12)
        Dim Banko As Form = ShowBanko()
        Answering(Sub() Forms.frmBanko.mnuYukle.PerformClick(), "No")
        Assert.Equal("", GetList(Main.Banko))
        Dim Shown As List(Of String) = Answering(Sub() Press(Banko, Keys.F2), "Yes")
        Assert.Contains("yüklemek istiyormusunuz", Shown.Single())
        ' Loaded bankers leave the bag (11 goes, 10 and 12 stay) and set Option3, which shows two
        ' boxes, filled with 11 and 30.
        Assert.Equal("11,30", GetList(Main.Banko))
        Assert.Equal("10,12", GetList(Main.Bag))
        Assert.True(Forms.frmBanko.Option3.Checked)
        Assert.Equal("11,30", String.Join(",", BankerBoxes().Select(Function(b) b.Text)))
    End Sub

    <Fact>
    Public Sub YukleWarnsOfADamagedBankerFileAndKeepsTheBankers()
        SetList(Main.Banko, 6)
        ' The banker count says 3 but only two numbers follow, so the file is reported damaged and
        ' banker 6 stays.
        WriteShorts(".DAT", New Short(49) {}.Concat({CShort(3), CShort(11), CShort(12)}).ToArray())
        Dim Shown As List(Of String) = Answering(Sub() Press(ShowBanko(), Keys.F2), "Yes")
        Assert.Contains("dosyası bozuk", Shown(1))
        Assert.Equal("6", GetList(Main.Banko))
    End Sub

    <Fact>
    Public Sub SecimiSilClearsTheBankers()
        ' Opening the window puts the existing bankers into the boxes; mnuSil empties the list,
        ' ticks Option1 and hides every box.
        SetList(Main.Banko, 6, 9)
        ShowBanko()
        Assert.Equal("6,9", String.Join(",", BankerBoxes().Select(Function(b) b.Text)))
        Forms.frmBanko.mnuSil.PerformClick()
        Assert.Equal("", GetList(Main.Banko))
        Assert.True(Forms.frmBanko.Option1.Checked)
        Assert.Empty(BankerBoxes())
    End Sub

    <Fact>
    Public Sub BankoHelpKeysAndClosing()
        ' The same help and closing checks as the bag window, using this window's keys and menu
        ' items.
        Dim Banko As Form = ShowBanko()
        Assert.StartsWith("Banko Menüsü FONKSİYON TUŞLARI", Answering(Sub() Press(Banko, Keys.F10)).Single())
        Assert.StartsWith("'BANKO TOP'", Answering(Sub() Press(Banko, Keys.F11)).Single())
        Assert.StartsWith("Banko Menüsü", Answering(Sub() Forms.frmBanko.mnuFunctionKeys.PerformClick()).Single())
        Assert.StartsWith("'BANKO TOP'", Answering(Sub() Forms.frmBanko.mnuBankoNedir.PerformClick()).Single())
        Press(Banko, Keys.Escape)
        Assert.False(Banko.Visible)
        Banko = ShowBanko()
        Forms.frmBanko.Command2.PerformClick()
        Assert.False(Banko.Visible)
        Banko = ShowBanko()
        Forms.frmBanko.mnuKapat.PerformClick()
        Assert.False(Banko.Visible)
    End Sub

    ' ---- Both windows, then the main window's Yeni liste ----

    <Fact>
    Public Sub YeniListeUsesTheBagAndBankersAppliedInBothWindows()
        ' The main window must be open for its Yeni liste menu item to run.
        Dim MainWindow As Form = Forms.frmProhibit
        MainWindow.Show()
        Dim Balls As Form = ShowBalls()
        For n As Integer = 1 To 8
            Ball(n).PerformClick()
        Next
        ' F1 applies balls 1 to 8 as the bag; the banker window then makes 4 the one banker, which
        ' removes it from the bag.
        Press(Balls, Keys.F1)
        Dim Banko As Form = ShowBanko()
        Press(Banko, Keys.F5)
        Type("4")
        Press(Banko, Keys.F1)
        Dim Shown As List(Of String) = Answering(Sub() Forms.frmProhibit.mnuGenerateList.PerformClick(), "Yes")
        ' Seven balls remain with one banker, so five places are left in each six-number column:
        ' C(7,5) = 21 columns. Each column holds 4, stays within 1..8 and has six different
        ' numbers.
        Assert.Contains("n= 7, r= 5", Shown(0))
        Dim Columns As List(Of String) = ReadColumns(".LST")
        Assert.Equal(21, Columns.Count)
        For Each Column As String In Columns
            Dim Numbers As Integer() = Column.Split(","c).Select(Function(s) CInt(s)).ToArray()
            Assert.Contains(4, Numbers)
            Assert.True(Numbers.All(Function(n) n >= 1 AndAlso n <= 8), Column)
            Assert.Equal(6, Numbers.Distinct().Count())
        Next
    End Sub

End Class

''' <summary>Driving the two windows and reading the .DAT records (2 bytes each).</summary>
Friend Module BallsHelpers

    ''' <summary>
    ''' Shows the default form instance and returns it, so tests can send keys to it and check
    ''' Visible.
    ''' </summary>
    Friend Function ShowBalls() As Form
        Dim f As Form = Forms.frmBalls
        f.Show()
        Return f
    End Function

    Friend Function ShowBanko() As Form
        Dim f As Form = Forms.frmBanko
        f.Show()
        Return f
    End Function

    Friend Function Ball(ByVal n As Integer) As Button
        ' Finds the ball button by its control name among the form's controls; n runs from 1 to
        ' 49.
        Return DirectCast(Forms.frmBalls.Controls("cmdBall_" & n), Button)
    End Function

    ''' <summary>The balls shown selected (bold on a white face), as "3,12".</summary>
    Friend Function Marked() As String
        ' A ball counts as selected only when it is both bold and on the Window colour; with none
        ' selected the result is "".
        Return String.Join(",", Enumerable.Range(1, 49).Where(Function(n) Ball(n).Font.Bold AndAlso Ball(n).BackColor = SystemColors.Window))
    End Function

    ''' <summary>The visible number boxes of the banker window, first to last.</summary>
    Friend Function BankerBoxes() As List(Of TextBox)
        ' Only visible boxes count, so the result follows the chosen count option, and the order
        ' is Text1_1 to Text1_5.
        Return Enumerable.Range(1, 5).Select(Function(i) DirectCast(Forms.frmBanko.Controls("Text1_" & i), TextBox)).Where(Function(b) b.Visible).ToList()
    End Function

    Friend Sub Type(ByVal ParamArray Texts() As String)
        ' Fills boxes in order and ignores texts beyond the visible boxes; a shorter list leaves
        ' the remaining boxes untouched.
        For i As Integer = 0 To Math.Min(Texts.Length, BankerBoxes().Count) - 1
            BankerBoxes()(i).Text = Texts(i)
        Next
    End Sub

    Friend Sub Enter(ByVal Box As TextBox)
        ' OnKeyPress is protected, so it is called through reflection with character 13, the Enter
        ' key.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>A counted list: element 0 the count, then the numbers.</summary>
    Friend Sub SetList(ByVal List As Short(), ByVal ParamArray Numbers() As Short)
        ' Element 0 holds the count and the numbers start at element 1; for example,
        ' SetList(Banko, 7) writes 1 and 7. Older entries past the count remain, and GetList
        ' ignores them.
        List(0) = CShort(Numbers.Length)
        Numbers.CopyTo(List, 1)
    End Sub

    Friend Function GetList(ByVal List As Short()) As String
        ' Takes List(0) entries after the count, so a count of 0 gives "".
        Return String.Join(",", List.Skip(1).Take(List(0)))
    End Function

End Module
