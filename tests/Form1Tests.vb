''' <summary>
''' Each test starts the program as a user does, through Form1.Main on a thread of its own, and
''' works the window that Main shows on that window's thread. Menu > Quit ends each run.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub MainShowsForm1WithTheSplashAndQuitEndsIt()
        Run(Sub(form) form.Invoke(New MethodInvoker(
            Sub() Assert.Equal(Colour(My.Resources.splash), Colour(form.PictureBox1.Image)))))
    End Sub

    <Fact>
    Public Sub AboutOpensAMessageBox()
        Run(Sub(form)
                Dim click = form.BeginInvoke(New MethodInvoker(Sub() form.MenuItem3.PerformClick()))
                WaitUntil(Function() Shown(1))
                Dim box = Application.OpenForms(1)
                box.Invoke(New MethodInvoker(AddressOf box.Close))
                form.EndInvoke(click)
            End Sub)
    End Sub

    ''' <summary>
    ''' 3000 clicks make it unthinkable that any one of the 53 pictures fails to come up by chance.
    ''' </summary>
    <Fact>
    Public Sub MoarPlzShowsEachOfThe53CatsAndNeverTheSplash()
        Dim cats As New Dictionary(Of Color, Integer)
        For i = 1 To 53
            cats.Add(Colour(My.Resources.ResourceManager.GetObject("lolcat__" & i & "_")), i)
        Next
        Dim shown As New HashSet(Of Integer)
        Run(Sub(form) form.Invoke(New MethodInvoker(
            Sub()
                For click = 1 To 3000
                    form.MenuItem1.PerformClick()
                    ' A picture that is no cat, the splash among them, is not in cats and fails here.
                    shown.Add(cats(Colour(form.PictureBox1.Image)))
                Next
            End Sub)))
        Assert.Equal(Enumerable.Range(1, 53), shown.OrderBy(Function(n) n))
    End Sub

    ' Runs Form1.Main, hands the window it shows to job, then quits by the menu.
    Private Shared Sub Run(ByVal job As Action(Of Form1))
        Dim main As New Thread(AddressOf Form1.Main) With {.IsBackground = True}
        main.SetApartmentState(ApartmentState.STA)
        main.Start()
        WaitUntil(Function() Shown(0))
        Dim form = DirectCast(Application.OpenForms(0), Form1)
        Try
            job(form)
        Finally
            form.Invoke(New MethodInvoker(Sub() form.MenuItem4.PerformClick()))
            Dim ended = main.Join(10000)
            ' Where Quit fails, closing the window ends Main, so that the next test starts afresh.
            If Not ended Then form.Invoke(New MethodInvoker(AddressOf form.Close))
            Assert.True(ended, "Main did not return after Menu > Quit")
        End Try
    End Sub

    ' Visible is set before a window's handle is made, and until then Invoke runs on the caller's
    ' thread, beside the window's own: so a window counts as shown once Invoke has to go to it.
    Private Shared Function Shown(ByVal index As Integer) As Boolean
        Return Application.OpenForms.Count > index AndAlso Application.OpenForms(index).Visible AndAlso
            Application.OpenForms(index).InvokeRequired
    End Function

    Private Shared Sub WaitUntil(ByVal done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(20)
        Do Until done()
            Assert.True(Date.Now < deadline, "timed out")
            Thread.Sleep(50)
        Loop
    End Sub

    ' Every picture is one flat colour of its own, so one pixel tells them apart.
    Private Shared Function Colour(ByVal picture As Image) As Color
        Return DirectCast(picture, Bitmap).GetPixel(0, 0)
    End Function
End Class
