Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of the main window, each through Form1 as the program builds it, shown under Xvfb.
''' The lookup tests need the ip-api stand-in (stubs/ip-api) listening on 127.0.0.1:8099.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form As New Form1

    Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return Form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Calls a control's protected event raiser, as a real mouse or click would.</summary>
    Private Shared Sub Raise(target As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
        Application.DoEvents()
    End Sub

    Private Shared Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Drag(target As Control, from As Point, by As Size)
        Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, from.X, from.Y, 0))
        Raise(target, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, from.X + by.Width, from.Y + by.Height, 0))
        Raise(target, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, from.X + by.Width, from.Y + by.Height, 0))
    End Sub

    ''' <summary>Lets the window work (worker threads, the window manager) until the condition holds or 20 s pass.</summary>
    Private Shared Sub WaitUntil(condition As Func(Of Boolean))
        Dim Deadline = Date.Now.AddSeconds(20)
        Do Until condition() OrElse Date.Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    <Fact>
    Sub Start_OpensTheWindowWithItsResources()
        Assert.True(Form.Visible)
        Assert.Equal("IP Info", Form.Text)
        Assert.Equal(New Size(16, 16), Form.Icon.Size)
        Assert.Equal(New Size(16, 16), DirectCast(Find("PictureBox1"), PictureBox).Image.Size)
        Assert.Equal(FormBorderStyle.None, Form.FormBorderStyle)
    End Sub

    <Theory>
    <InlineData("CarbonFiberButton3", "Bienvenido!", "RECUERDA!")>
    <InlineData("CarbonFiberButton4", "Terminos de servicio", "TOS INFO")>
    <InlineData("CarbonFiberButton5", "Opciones Avanzadas", "Opciones Avanzadas")>
    Sub Buttons_ShowTheirTwoMessageBoxesInOrder(button As String, first As String, second As String)
        Dim Captions As New List(Of String)
        Using Closer As New Timer With {.Interval = 100}
            ' The boxes are modal: the timer ticks inside their loop, notes each caption and closes the box.
            AddHandler Closer.Tick, Sub()
                                        For Each Box In Application.OpenForms.Cast(Of Form)().Where(Function(F) F IsNot Form).ToList()
                                            Captions.Add(Box.Text)
                                            Box.Close()
                                        Next
                                    End Sub
            Closer.Start()
            Click(Find(button))
        End Using
        Assert.Equal({first, second}, Captions)
    End Sub

    <Theory>
    <InlineData("81.2.69.142", "success", "United Kingdom")>
    <InlineData("abc", "fail", "invalid query")>
    Sub CogerInfo_ListsTheReplyOnePerLine(address As String, status As String, second As String)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:8099")
        Dim Input = Find("CarbonFiberTextBox1"), Output = Find("CarbonFiberTextBox2"), Button = Find("CarbonFiberButton1")
        Input.Text = address
        ' The worker may change the controls only through the UI thread, the one this test runs on.
        Dim Threads As New HashSet(Of Integer)
        AddHandler Output.TextChanged, Sub() Threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        Click(Button)
        WaitUntil(Function() Button.Enabled AndAlso Output.Text <> "")
        Dim Lines = Output.Text.Split({vbNewLine}, StringSplitOptions.None)
        Assert.Equal({status, second, address}, {Lines.First(), Lines(1), Lines.Last()})
        Assert.True(Input.Enabled AndAlso Output.Enabled)
        Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, Threads)
    End Sub

    <Fact>
    Sub CogerInfo_ShowsTheErrorAndGivesTheControlsBackWhenTheServiceIsUnreachable()
        ' Nothing listens on port 1 of this machine.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        Dim Input = Find("CarbonFiberTextBox1"), Output = Find("CarbonFiberTextBox2"), Button = Find("CarbonFiberButton1")
        Input.Text = "81.2.69.142"
        Click(Button)
        WaitUntil(Function() Button.Enabled)
        Assert.StartsWith("No se pudo coger la info:" & vbNewLine, Output.Text)
        Assert.True(Input.Enabled AndAlso Output.Enabled)
    End Sub

    <Fact>
    Sub ControlButtons_CloseAndMinimize()
        Click(Find("CarbonFiberControlButton2"))
        WaitUntil(Function() Form.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, Form.WindowState)
        Click(Find("CarbonFiberControlButton1"))
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Sub Theme_MovesByTheTitleBarAndResizesByTheEdge()
        Dim Theme = Find("CarbonFiberTheme1"), Start = Form.Bounds
        Drag(Theme, New Point(100, 10), New Size(50, 30))
        Assert.Equal(New Rectangle(Start.X + 50, Start.Y + 30, Start.Width, Start.Height), Form.Bounds)
        Drag(Theme, New Point(Theme.Width - 2, 150), New Size(40, 0))
        Assert.Equal(New Rectangle(Start.X + 50, Start.Y + 30, Start.Width + 40, Start.Height), Form.Bounds)
        ' Below the title bar and away from the edges a drag changes nothing.
        Drag(Theme, New Point(100, 150), New Size(50, 30))
        Assert.Equal(New Rectangle(Start.X + 50, Start.Y + 30, Start.Width + 40, Start.Height), Form.Bounds)
    End Sub
End Class
