''' <summary>
''' Shows a splash picture when the window loads, then replaces it with one of 53 embedded pictures,
''' picked at random, each time MenuItem1 is clicked. Main starts the Windows Forms message loop on
''' the form's default instance, and MenuItem4 ends that loop through Application.Exit. The picture
''' box is the only state the handlers share. Load fills it first, and each draw reads the image it
''' holds so that image can be disposed after the new one is assigned. MenuItem3 shows a fixed text
''' in a message box.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Entry point. Application.Run blocks and pumps window messages for the default Form1 instance
    ''' until that form closes or Application.Exit is called, as MenuItem4 does.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub


    ''' <summary>
    ''' Ends the message loop started in Main, which closes the application's open forms and lets
    ''' Main return.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Application.Exit()

    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Up Then


        End If

        If e.KeyCode = Keys.Down Then

        End If

        If e.KeyCode = Keys.Left Then

        End If

        If e.KeyCode = Keys.Right Then

        End If

        If e.KeyCode = Keys.Enter Then

        End If


    End Sub

    ''' <summary>
    ''' Gives the picture box its first image. MenuItem1 depends on this, because on its first draw
    ''' it disposes whatever image the box holds, which here is the splash picture.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.SPLASH

    End Sub

    ''' <summary>
    ''' Shows the credits text in a modal message box, so the form waits until the user closes it.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        MsgBox("Developed By Alex Example @ Example Studio")

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
' The retry target sits above Randomize, so every retry also reseeds the generator from the system
' timer before it draws again.
Draw:
        Randomize()
        Dim x As String
        ' Rnd() is at least 0 and below 1, so this is a whole number from 0 to 53. For example,
        ' Rnd() = 0.5 gives Int(27) = 27, and LOLCAT__27_ is shown.
        x = Int(Rnd() * 54)
        ' The picture being replaced, disposed once the new one is shown.
        Dim previous As System.Drawing.Image = PictureBox1.Image
        ' Each value from 1 to 53 maps to the resource with the same number, so all 53 pictures
        ' are equally likely. Only 0 has no Case, so about one draw in 54 loops back. The Case
        ' Else path changes nothing, so after a retry previous is read again and still refers to
        ' the displayed image.
        Select Case x
            Case 1
                PictureBox1.Image = My.Resources.LOLCAT__1_
            Case 2
                PictureBox1.Image = My.Resources.LOLCAT__2_
            Case 3
                PictureBox1.Image = My.Resources.LOLCAT__3_
            Case 4
                PictureBox1.Image = My.Resources.LOLCAT__4_
            Case 5
                PictureBox1.Image = My.Resources.LOLCAT__5_
            Case 6
                PictureBox1.Image = My.Resources.LOLCAT__6_
            Case 7
                PictureBox1.Image = My.Resources.LOLCAT__7_
            Case 8
                PictureBox1.Image = My.Resources.LOLCAT__8_
            Case 9
                PictureBox1.Image = My.Resources.LOLCAT__9_
            Case 10
                PictureBox1.Image = My.Resources.LOLCAT__10_
            Case 11
                PictureBox1.Image = My.Resources.LOLCAT__11_
            Case 12
                PictureBox1.Image = My.Resources.LOLCAT__12_
            Case 13
                PictureBox1.Image = My.Resources.LOLCAT__13_
            Case 14
                PictureBox1.Image = My.Resources.LOLCAT__14_
            Case 15
                PictureBox1.Image = My.Resources.LOLCAT__15_
            Case 16
                PictureBox1.Image = My.Resources.LOLCAT__16_
            Case 17
                PictureBox1.Image = My.Resources.LOLCAT__17_
            Case 18
                PictureBox1.Image = My.Resources.LOLCAT__18_
            Case 19
                PictureBox1.Image = My.Resources.LOLCAT__19_
            Case 20
                PictureBox1.Image = My.Resources.LOLCAT__20_
            Case 21
                PictureBox1.Image = My.Resources.LOLCAT__21_
            Case 22
                PictureBox1.Image = My.Resources.LOLCAT__22_
            Case 23
                PictureBox1.Image = My.Resources.LOLCAT__23_
            Case 24
                PictureBox1.Image = My.Resources.LOLCAT__24_
            Case 25
                PictureBox1.Image = My.Resources.LOLCAT__25_
            Case 26
                PictureBox1.Image = My.Resources.LOLCAT__26_
            Case 27
                PictureBox1.Image = My.Resources.LOLCAT__27_
            Case 28
                PictureBox1.Image = My.Resources.LOLCAT__28_
            Case 29
                PictureBox1.Image = My.Resources.LOLCAT__29_
            Case 30
                PictureBox1.Image = My.Resources.LOLCAT__30_
            Case 31
                PictureBox1.Image = My.Resources.LOLCAT__31_
            Case 32
                PictureBox1.Image = My.Resources.LOLCAT__32_
            Case 33
                PictureBox1.Image = My.Resources.LOLCAT__33_
            Case 34
                PictureBox1.Image = My.Resources.LOLCAT__34_
            Case 35
                PictureBox1.Image = My.Resources.LOLCAT__35_
            Case 36
                PictureBox1.Image = My.Resources.LOLCAT__36_
            Case 37
                PictureBox1.Image = My.Resources.LOLCAT__37_
            Case 38
                PictureBox1.Image = My.Resources.LOLCAT__38_
            Case 39
                PictureBox1.Image = My.Resources.LOLCAT__39_
            Case 40
                PictureBox1.Image = My.Resources.LOLCAT__40_
            Case 41
                PictureBox1.Image = My.Resources.LOLCAT__41_
            Case 42
                PictureBox1.Image = My.Resources.LOLCAT__42_
            Case 43
                PictureBox1.Image = My.Resources.LOLCAT__43_
            Case 44
                PictureBox1.Image = My.Resources.LOLCAT__44_
            Case 45
                PictureBox1.Image = My.Resources.LOLCAT__45_
            Case 46
                PictureBox1.Image = My.Resources.LOLCAT__46_
            Case 47
                PictureBox1.Image = My.Resources.LOLCAT__47_
            Case 48
                PictureBox1.Image = My.Resources.LOLCAT__48_
            Case 49
                PictureBox1.Image = My.Resources.LOLCAT__49_
            Case 50
                PictureBox1.Image = My.Resources.LOLCAT__50_
            Case 51
                PictureBox1.Image = My.Resources.LOLCAT__51_
            Case 52
                PictureBox1.Image = My.Resources.LOLCAT__52_
            Case 53
                PictureBox1.Image = My.Resources.LOLCAT__53_
            ' Any value without its own Case, such as 0, jumps back to Draw for a new number.
            Case Else
                GoTo Draw
        End Select
        ' This line is reached only after a Case has put the new image in the box, so the box no
        ' longer shows the image being disposed. For example, the first click releases the splash
        ' picture set in Load.
        previous.Dispose()

    End Sub
End Class
