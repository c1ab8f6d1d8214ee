Imports System.Reflection

' The module's state and the current folder are shared, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in its own temporary current folder with an empty bag and banko; the forms it
''' opened are closed after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly Home As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Array.Clear(Bag, 0, Bag.Length)
        Array.Clear(Banko, 0, Banko.Length)
        Array.Clear(Numara, 0, Numara.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
        FileClose()
        Environment.CurrentDirectory = Home
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Runs Action and answers each modal window it opens in turn: a String clicks that button of
    ''' a message box, an Action(Of Form) works a modal dialog. Returns the message boxes' texts.
    ''' </summary>
    Protected Function Answer(ByVal Action As Action, ByVal ParamArray Replies() As Object) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Pending As New Queue(Of Object)(Replies)
        Dim Handled As New HashSet(Of Form)
        Dim Clock As New Timer With {.Interval = 30}
        AddHandler Clock.Tick,
            Sub()
                Dim Open As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(Window) Window.Visible AndAlso Window.Modal)
                If Open IsNot Nothing AndAlso Not Handled.Contains(Open) AndAlso Pending.Count > 0 Then
                    Handled.Add(Open)
                    Clock.Stop()
                    Dim Reply As Object = Pending.Dequeue()
                    If TypeOf Reply Is String Then
                        Seen.Add(Open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Open))
                        Open.Controls.OfType(Of Button)().First(Function(B) B.Text.Replace("&", "") = Reply).PerformClick()
                    Else
                        CType(Reply, Action(Of Form))(Open)
                    End If
                    Clock.Start()
                End If
            End Sub
        Clock.Start()
        Try
            Action()
        Finally
            Clock.Dispose()
        End Try
        Assert.Empty(Pending)
        Return Seen
    End Function

    ''' <summary>
    ''' Runs the message loop until Done holds, for at most ten seconds.
    ''' </summary>
    Protected Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Now.AddSeconds(10)
        Do Until Done()
            Assert.True(Now < Limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' A key as the user presses it: the form's KeyDown (KeyPreview) and KeyPress handlers.
    ''' </summary>
    Protected Shared Sub Press(ByVal Target As Control, ByVal Key As Keys)
        Dim Raise As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        Raise.Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    Protected Shared Sub ClickOn(ByVal Target As Control)
        Dim Raise As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Raise.Invoke(Target, {EventArgs.Empty})
    End Sub

    Protected Shared Sub KeyIn(ByVal Target As Control, ByVal Key As Char)
        Dim Raise As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Raise.Invoke(Target, {New KeyPressEventArgs(Key)})
    End Sub

    ''' <summary>
    ''' Writes LotoKolonu records from record 1, as the program writes them.
    ''' </summary>
    Protected Shared Sub WriteList(ByVal File As String, ByVal ParamArray Draws()() As Short)
        Dim Number As Integer = FreeFile()
        FileOpen(Number, File, OpenMode.Random, , , 14)
        For Index As Integer = 0 To Draws.Length - 1
            Dim Record As New LotoKolonu With {.Sayi1 = Draws(Index)(0), .Sayi2 = Draws(Index)(1), .Sayi3 = Draws(Index)(2), .Sayi4 = Draws(Index)(3), .Sayi5 = Draws(Index)(4), .Sayi6 = Draws(Index)(5)}
            FilePut(Number, Record, Index + 1)
        Next
        FileClose(Number)
    End Sub

    ''' <summary>
    ''' Writes SKORLOTO.DAT as 2-byte records from record 1.
    ''' </summary>
    Protected Shared Sub WriteDat(ByVal Values As IEnumerable(Of Short))
        FileOpen(1, "SKORLOTO.DAT", OpenMode.Random, , , 2)
        For Each Value As Short In Values
            FilePut(1, Value)
        Next
        FileClose(1)
    End Sub

    Protected Shared Function ReadList(ByVal File As String) As List(Of Short())
        Dim Result As New List(Of Short())
        Dim Number As Integer = FreeFile()
        Dim Record As LotoKolonu
        FileOpen(Number, File, OpenMode.Random, , , 14)
        For Index As Integer = 1 To FileLen(File) \ 14
            FileGet(Number, Record, Index)
            Result.Add({Record.Sayi1, Record.Sayi2, Record.Sayi3, Record.Sayi4, Record.Sayi5, Record.Sayi6})
        Next
        FileClose(Number)
        Return Result
    End Function

    Protected Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' The main window, as the program starts it.
    ''' </summary>
    Friend Shared Function StartProgram() As frmLoto
        Dim Main As New frmLoto
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function
End Class
