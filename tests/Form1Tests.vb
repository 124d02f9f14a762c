' Drives Form1 as the program builds it; a click goes through the control's Click, as Form1's Handles joins it.
Public Class Form1Tests

    Private ReadOnly lb As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LB")

    Public Sub New()
        ' A started program's base folder ends in a separator, as Form1 expects; the test domain's doesn't.
        Dim setup As Object = GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
        If Not setup.ApplicationBase.EndsWith("/") Then setup.ApplicationBase &= "/"
    End Sub

    Private Shared Sub ClickOn(form As Form1, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Controls(name), {EventArgs.Empty})
    End Sub

    ' Lets the window system and the started scripts catch up, for ten seconds at most.
    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub TheProgramOpensTheLauncherWindow()
        Dim texts As IEnumerable(Of String) = Nothing, images As Drawing.Image() = Nothing, icon As Drawing.Icon = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim window As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
                                   texts = Enumerable.Range(1, 5).Select(Function(i) CType(window.Controls("BunifuButton" & i), BunifuButton).ButtonText).ToArray()
                                   images = {window.BackgroundImage, CType(window.Controls("pcbExit"), PictureBox).Image, CType(window.Controls("pcbMinimize"), PictureBox).Image}
                                   icon = window.Icon
                                   window.Close()
                               End Sub
        timer.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

        Assert.Equal({"All LB Server", "Dev Server", "LB Starter", "Stop LB Server", "Start Invent"}, texts)
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Dim resourceIcon As Drawing.Icon = New ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon")
        Assert.Equal(resourceIcon.ToBitmap().GetPixel(0, 0), icon.ToBitmap().GetPixel(0, 0))
    End Sub

    <Theory>
    <InlineData("BunifuButton1", "startAi.cmd")>
    <InlineData("BunifuButton2", "startDev.cmd")>
    <InlineData("BunifuButton3", "aiStarter.cmd")>
    <InlineData("BunifuButton4", "closeAI2U.cmd")>
    <InlineData("BunifuButton5", "startInvent.cmd")>
    Public Sub EachButtonStartsItsOwnScript(button As String, script As String)
        Dim log As String = Path.Combine(lb, "launch.log")
        File.Delete(log)
        Using form As New Form1()
            form.Show()
            ClickOn(form, button)
        End Using
        WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).EndsWith(vbLf))
        Assert.Equal({script}, File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub AClickWithoutTheLBFolderShowsTheMessage()
        Dim caption As String = Nothing, message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) TypeOf f IsNot Form1)
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   caption = box.Text
                                   message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                   box.Close()
                               End Sub
        Directory.Move(lb, lb & ".away")
        Try
            Using form As New Form1()
                form.Show()
                timer.Start()
                ClickOn(form, "BunifuButton1")
            End Using
        Finally
            Directory.Move(lb & ".away", lb)
        End Try
        Assert.Equal("Cannot Locate LB folder", caption)
        Assert.Equal("Please run the executable in the App Inventor Folder with the main folder as LB", message)
    End Sub

    <Fact>
    Public Sub TheExitIconClosesTheWindow()
        Dim form As New Form1()
        form.Show()
        ClickOn(form, "pcbExit")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheMinimizeIconMinimizesTheWindow()
        Using form As New Form1()
            form.Show()
            ClickOn(form, "pcbMinimize")
            WaitFor(Function() form.WindowState = FormWindowState.Minimized)
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

End Class
