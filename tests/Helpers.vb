' Shared test helpers: a fresh data folder per test, the program's default form instances, and
' answers to its message boxes and input boxes as a user would give them.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Helpers

    Private BaseName As String

    ''' <summary>The path of the program's data file with this extension (".LST" ...) in the current folder.
    ''' The base name is the first word of the main window's title.</summary>
    Friend Function DataFile(ByVal Extension As String) As String
        If BaseName Is Nothing Then
            Using f As New Global.sl2005k.frmProhibit()
                BaseName = f.Text.Trim().Split(" "c)(0)
            End Using
        End If
        Return BaseName & Extension
    End Function

    Friend ReadOnly Property Forms() As Object
        Get
            Return Global.sl2005k.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Closes every window, drops the default form instances, clears the bag and bankers
    ''' and moves to a new empty data folder.</summary>
    Friend Sub Fresh()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            f.Close()
        Next
        For Each p As PropertyInfo In Forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Forms, Nothing)
        Next
        Array.Clear(Global.sl2005k.Main.Bag, 0, Global.sl2005k.Main.Bag.Length)
        Array.Clear(Global.sl2005k.Main.Banko, 0, Global.sl2005k.Main.Banko.Length)
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "sl2005k-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Writes six-number records (16 bytes each) to a data file, as the program does.</summary>
    Friend Sub WriteColumns(ByVal Extension As String, ByVal ParamArray Columns()() As Short)
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        FileOpen(N, DataFile(Extension), OpenMode.Random, , , Len(K))
        For i As Integer = 0 To Columns.Length - 1
            K.Referans = 0
            K.Sayi1 = Columns(i)(0) : K.Sayi2 = Columns(i)(1) : K.Sayi3 = Columns(i)(2)
            K.Sayi4 = Columns(i)(3) : K.Sayi5 = Columns(i)(4) : K.Sayi6 = Columns(i)(5)
            FilePut(N, K, i + 1)
        Next
        FileClose(N)
    End Sub

    ''' <summary>Reads all six-number records of a data file as "a,b,c,d,e,f".</summary>
    Friend Function ReadColumns(ByVal Extension As String) As List(Of String)
        Dim Result As New List(Of String)
        If Not File.Exists(DataFile(Extension)) Then Return Result
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        FileOpen(N, DataFile(Extension), OpenMode.Random, , , Len(K))
        For i As Integer = 1 To CInt(FileLen(DataFile(Extension)) \ Len(K))
            FileGet(N, K, i)
            Result.Add(K.Sayi1 & "," & K.Sayi2 & "," & K.Sayi3 & "," & K.Sayi4 & "," & K.Sayi5 & "," & K.Sayi6)
        Next
        FileClose(N)
        Return Result
    End Function

    ''' <summary>Writes two-byte records (the .DAT and .YS2 files) to a data file.</summary>
    Friend Sub WriteShorts(ByVal Extension As String, ByVal ParamArray Records() As Short)
        File.WriteAllBytes(DataFile(Extension), Records.SelectMany(Function(r) BitConverter.GetBytes(r)).ToArray())
    End Sub

    ''' <summary>Reads all two-byte records of a data file.</summary>
    Friend Function ReadShorts(ByVal Extension As String) As Short()
        Dim Bytes As Byte() = File.ReadAllBytes(DataFile(Extension))
        Return Enumerable.Range(0, Bytes.Length \ 2).Select(Function(i) BitConverter.ToInt16(Bytes, 2 * i)).ToArray()
    End Function

    ''' <summary>Writes the .DAT file and loads it through the main window's Toplar > load item.</summary>
    Friend Sub LoadBalls(ByVal Balls() As Short, Optional ByVal Bankers() As Short = Nothing)
        If Bankers Is Nothing Then Bankers = {}
        Dim Records(50 + Bankers.Length) As Short
        Records(0) = CShort(Balls.Length) : Balls.CopyTo(Records, 1)
        Records(50) = CShort(Bankers.Length) : Bankers.CopyTo(Records, 51)
        WriteShorts(".DAT", Records)
        Dim Main As Global.sl2005k.frmProhibit = Forms.frmProhibit
        Answering(Sub() Main.mnuLoadBalls.PerformClick(), "Yes", "OK")
    End Sub

    ''' <summary>Raises a form's Activated: without a window manager on the test display the window
    ''' system never activates a form, so the activation it would deliver is raised here.</summary>
    Friend Sub Activated(ByVal Target As Form)
        GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Types a character into a control through its protected OnKeyPress.</summary>
    Friend Sub Key(ByVal Target As Control, ByVal C As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {New KeyPressEventArgs(C)})
    End Sub

    ''' <summary>Presses a key on a control as the window system delivers it: the form sees it first
    ''' only if its KeyPreview is set.</summary>
    Friend Sub Key(ByVal Target As Control, ByVal K As Keys)
        Dim M As Message = Message.Create(Target.Handle, &H100, New IntPtr(K), IntPtr.Zero)
        GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {M})
    End Sub

    ''' <summary>Presses a key on a form through its protected OnKeyDown, as KeyPreview delivers it.</summary>
    Friend Sub Press(ByVal Target As Form, ByVal Key As Keys)
        Dim m As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>Runs Action and answers each message box or input box it opens, in order: for a message
    ''' box or the print dialog (shown as "Print") the button text ("Yes", "No", "OK", "Cancel"), for an input box the text to type before OK. Once the
    ''' answers run out, a message box gets OK (or No) and an input box Cancel. Returns the texts shown.</summary>
    Friend Function Answering(ByVal Action As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Shown As New List(Of String)
        Dim Queue As New Queue(Of String)(Answers)
        Dim Busy As Boolean = False
        Dim T As New Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               If Busy Then Return
                               Busy = True
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                   If f.IsDisposed OrElse Not f.Visible Then Continue For
                                   If f.GetType().Name = "MessageBoxForm" OrElse (f.Modal AndAlso f.Text = "Print") Then
                                       Shown.Add(If(f.Modal AndAlso f.Text = "Print", f.Text, CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))))
                                       Dim Answer As String = If(Queue.Count > 0, Queue.Dequeue(), Nothing)
                                       Click(f, If(Answer, "OK"), "OK", "No", "Cancel")
                                   ElseIf f.Modal Then
                                       Dim Box As TextBox = FindAll(Of TextBox)(f).FirstOrDefault()
                                       If Box Is Nothing Then Continue For
                                       Shown.Add(String.Join(" ", FindAll(Of Label)(f).Select(Function(l) l.Text)))
                                       If Queue.Count > 0 Then
                                           Box.Text = Queue.Dequeue()
                                           Click(f, "OK")
                                       Else
                                           Click(f, "Cancel")
                                       End If
                                   End If
                               Next
                               Busy = False
                           End Sub
        T.Start()
        Try
            Action()
            Application.DoEvents()
        Finally
            T.Stop()
            T.Dispose()
        End Try
        Return Shown
    End Function

    Private Sub Click(ByVal f As Form, ByVal ParamArray Texts() As String)
        Dim Buttons As List(Of Button) = FindAll(Of Button)(f)
        For Each Text As String In Texts
            For Each b As Button In Buttons
                If b.Text.Replace("&", "") = Text Then b.PerformClick() : Return
            Next
        Next
    End Sub

    ''' <summary>Every control of type T inside a control, at any depth.</summary>
    Friend Function FindAll(Of T As Control)(ByVal Parent As Control) As List(Of T)
        Dim Result As New List(Of T)
        For Each c As Control In Parent.Controls
            If TypeOf c Is T Then Result.Add(DirectCast(c, T))
            Result.AddRange(FindAll(Of T)(c))
        Next
        Return Result
    End Function

End Module
