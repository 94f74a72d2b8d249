''' <summary>
''' One test a job of ../shared/JOBS.md, through the default instances Form1 and Form2 as the
''' program joins them. The forms share one display, so all tests stay in this one class.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' ForestDataOpensTheDatabase deletes this file before clicking, so finding it afterwards shows
    ''' that Forest Data wrote it during this test.
    ''' </summary>
    Private Const trace As String = "/tmp/trofida-forestdata.log"
    ''' <summary>
    ''' ForestDataWithoutTheDatabaseShowsMessageAndStays moves this file aside and moves it back in
    ''' a Finally block, so the file returns even if the click throws.
    ''' </summary>
    Private Const database As String = "/Program Files/Microsoft/Trofida 2009/Template.mdb"

    ''' <summary>
    ''' Both fields are filled before the click because btnlogin_Click reads them; a wrong or empty
    ''' pair leaves Form1 shown with text in lblmessage.
    ''' </summary>
    Private Shared Sub SignIn(ByVal user As String, ByVal pass As String)
        Forms.Form1.Show()
        Forms.Form1.txtusername.Text = user
        Forms.Form1.txtpassword.Text = pass
        Forms.Form1.btnlogin.PerformClick()
    End Sub

    ' Runs the program as its Sub Main does; act is called once the sign-in window is shown.
    Private Shared Sub Run(ByVal act As Action(Of loginform.My.MyApplication))
        Dim app As New loginform.My.MyApplication()
        ' The handler is attached before app.Run because Run blocks until the program ends, so act
        ' must close Form1 or end the program, or the test never returns.
        AddHandler Forms.Form1.Shown, Sub() act(app)
        app.Run(New String() {})
    End Sub

    <Fact>
    Public Sub StartOpensSignInWindowAsMainForm()
        Dim shown As Boolean
        Run(Sub(app)
                ' This is checked inside the handler because the form is already closed once Run
                ' returns.
                shown = app.ApplicationContext.MainForm Is Forms.Form1 AndAlso Forms.Form1.Visible
                Forms.Form1.Close()
            End Sub)
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub SignInWithAcceptedPairShowsMainWindow()
        SignIn("admin", "trofida")
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form1.Visible)
    End Sub

    <Theory>
    <InlineData("", "trofida")>
    <InlineData("admin", "wrong")>
    Public Sub SignInWithEmptyFieldOrWrongPairStays(ByVal user As String, ByVal pass As String)
        SignIn(user, pass)
        Assert.True(Forms.Form1.Visible)
        Assert.NotEqual("", Forms.Form1.lblmessage.Text)
        ' Searching OpenForms avoids reading Forms.Form2, which would create a default instance on
        ' access.
        Assert.False(Application.OpenForms.OfType(Of loginform.Form2)().Any(Function(f) f.Visible))
    End Sub

    <Fact>
    Public Sub ForestDataOpensTheDatabase()
        IO.File.Delete(trace)
        SignIn("admin", "trofida")
        Forms.Form2.btnforestdata.PerformClick()
        ' This polls up to 50 times at 100 ms each, about five seconds, because the file may
        ' appear after the click returns.
        For i As Integer = 1 To 50
            If IO.File.Exists(trace) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains(database, IO.File.ReadAllText(trace))
    End Sub

    <Fact>
    Public Sub ForestDataWithoutTheDatabaseShowsMessageAndStays()
        Dim message As String = Nothing
        ' A modal window opened by the click blocks PerformClick, so this timer, ticking every 200
        ' ms inside that window's message loop, records the title of the first open form that is
        ' not Form1 or Form2 and closes it.
        Dim closer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Windows.Forms.Form In Application.OpenForms
                                        If Not TypeOf f Is loginform.Form1 AndAlso Not TypeOf f Is loginform.Form2 Then
                                            closer.Stop()
                                            message = f.Text
                                            f.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        SignIn("admin", "trofida")
        IO.File.Move(database, database & ".away")
        Try
            closer.Start()
            Forms.Form2.btnforestdata.PerformClick()
        Finally
            closer.Dispose()
            IO.File.Move(database & ".away", database)
        End Try
        ' If no such window appeared, message stays Nothing and this fails.
        Assert.Equal("FOREST DATA", message)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsAboutText()
        SignIn("admin", "trofida")
        Forms.Form2.btnabout.PerformClick()
        Assert.Equal("ABOUT TROFIDA", Forms.Form2.Label1.Text)
        Assert.True(Forms.Form2.txtdisplay.Visible)
        ' The shown text must equal the about resource exactly, and the picture is hidden in its
        ' place.
        Assert.Equal(loginform.My.Resources.about, Forms.Form2.txtdisplay.Text)
        Assert.False(Forms.Form2.pic.Visible)
    End Sub

    <Fact>
    Public Sub InstructionsShowsInstructionsText()
        SignIn("admin", "trofida")
        Forms.Form2.btninstructions.PerformClick()
        Assert.Equal("INSTRUCTIONS", Forms.Form2.Label1.Text)
        Assert.True(Forms.Form2.txtdisplay1.Visible)
        ' Only a fragment is checked, and the about box is hidden.
        Assert.Contains("FOREST DATA", Forms.Form2.txtdisplay1.Text)
        Assert.False(Forms.Form2.txtdisplay.Visible)
    End Sub

    <Fact>
    Public Sub LogOffThenSignInAgain()
        SignIn("admin", "trofida")
        ' After Log Off, the second sign-in must hide Form1 again.
        Forms.Form2.LogOffToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form2.Visible)
        SignIn("admin", "trofida")
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Run(Sub(app)
                SignIn("admin", "trofida")
                Forms.Form2.btnexit.PerformClick()
            End Sub)
        ' Exit must close every form, not only hide them.
        Assert.Empty(Application.OpenForms)
    End Sub

    ''' <summary>
    ''' Setting a default instance to Nothing disposes it, so the next test gets fresh forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form2 = Nothing
        Forms.Form1 = Nothing
    End Sub
End Class
