''' <summary>
''' Runs a box-opening money game on 22 buttons, each holding a shuffled cash value as a string in
''' its Tag. The first box clicked is kept: its value is copied into Button23 and the box is hidden.
''' Each later click reveals a box and zeroes its Tag. After every third opened box, and once 20 are
''' open, bankeroffer averages the Tags and rings; clicking PictureBox1 shows Panel1, where Button24
''' or Button25 answers. The fields start, bchosen, bxclick and haltgame carry the game phase
''' between the handlers.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Is 0 until the first box click has picked the kept box, and 1 for the rest of the game.
    ''' </summary>
    Public start = 0
    ''' <summary>
    ''' Starts at -1 so that picking the kept box brings it to 0. After that, each opened box adds
    ''' one, so it equals the number of boxes opened.
    ''' </summary>
    Public bchosen = -1
    ''' <summary>
    ''' Counts boxes opened since the last offer. Reaching 3 triggers bankeroffer, which resets it
    ''' to 0.
    ''' </summary>
    Public bxclick = 0
    ''' <summary>
    ''' While 1, box clicks open nothing and the value formatting is skipped. It is set during an
    ''' offer and cleared by Button25 or Button23.
    ''' </summary>
    Public haltgame = 0
    ''' <summary>
    ''' Number1 to Number22 receive the Tag of the matching button only inside bankeroffer, where
    ''' they are summed.
    ''' </summary>
    Public Number1 As Integer
    Public Number2 As Integer
    Public Number3 As Integer
    Public Number4 As Integer
    Public Number5 As Integer
    Public Number6 As Integer
    Public Number7 As Integer
    Public Number8 As Integer
    Public Number9 As Integer
    Public Number10 As Integer
    Public Number11 As Integer
    Public Number12 As Integer
    Public Number13 As Integer
    Public Number14 As Integer
    Public Number15 As Integer
    Public Number16 As Integer
    Public Number17 As Integer
    Public Number18 As Integer
    Public Number19 As Integer
    Public Number20 As Integer
    Public Number21 As Integer
    Public Number22 As Integer


    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bvalues()
    End Sub
    Sub bvalues()
        ' l1 is the pool of values still to place; l2 collects them in random order.
        Dim l1 As New List(Of String)
        Dim l2 As New List(Of String)
        With l1
            .AddRange(New String() {"0.01", "0.10", "0.50", "1", "5", "10", "50", "100", "250", "500", "750", "1000", "3000", "5000", "10000", "15000", "20000", "35000", "50000", "75000", "100000", "250000"})
        End With
        Dim rnd As New Random
        Dim index As Integer
        ' Each pass moves one random value out of the pool, so l2 ends as a permutation of all 22
        ' values with no repeats. The loop count must match the pool size, or Next(0, 0) would
        ' throw.
        For i = 1 To 22
            index = rnd.Next(0, l1.Count)
            l2.Add(l1(index))
            l1.RemoveAt(index)
        Next
        ' Button N gets l2(N-1), so every box holds a distinct value, stored as a string.
        Button1.Tag = l2(0)
        Button2.Tag = l2(1)
        Button3.Tag = l2(2)
        Button4.Tag = l2(3)
        Button5.Tag = l2(4)
        Button6.Tag = l2(5)
        Button7.Tag = l2(6)
        Button8.Tag = l2(7)
        Button9.Tag = l2(8)
        Button10.Tag = l2(9)
        Button11.Tag = l2(10)
        Button12.Tag = l2(11)
        Button13.Tag = l2(12)
        Button14.Tag = l2(13)
        Button15.Tag = l2(14)
        Button16.Tag = l2(15)
        Button17.Tag = l2(16)
        Button18.Tag = l2(17)
        Button19.Tag = l2(18)
        Button20.Tag = l2(19)
        Button21.Tag = l2(20)
        Button22.Tag = l2(21)

    End Sub

    Private Sub Box_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseClick, Button21.MouseClick, Button20.MouseClick, Button19.MouseClick, Button18.MouseClick, Button17.MouseClick, Button16.MouseClick, Button15.MouseClick, Button14.MouseClick, Button13.MouseClick, Button12.MouseClick, Button11.MouseClick, Button10.MouseClick, Button9.MouseClick, Button8.MouseClick, Button7.MouseClick, Button6.MouseClick, Button5.MouseClick, Button4.MouseClick, Button3.MouseClick, Button2.MouseClick, Button1.MouseClick
        ' Only the first click reaches here: that box becomes the kept one, and its value moves to
        ' Button23.
        If start = 0 Then
            Button23.Tag = DirectCast(sender, Button).Tag
            Button23.Text = "       " & DirectCast(sender, Button).Text
            DirectCast(sender, Button).Visible = False
            bchosen += 1
        End If
        ' Opens a box while fewer than 20 are open and no offer is pending. Because And does not
        ' short-circuit, every condition is evaluated.
        If start = 1 And bchosen < 20 And haltgame = 0 Then
            DirectCast(sender, Button).BackColor = Color.White
            DirectCast(sender, Button).FlatAppearance.BorderColor = Color.Red
            DirectCast(sender, Button).BackgroundImage = Nothing
            DirectCast(sender, Button).FlatAppearance.BorderSize = 2
            DirectCast(sender, Button).Text = "£" + DirectCast(sender, Button).Tag
            DirectCast(sender, Button).Enabled = False
            ' Zeroing the Tag removes an opened box from the sum in bankeroffer. The hidden kept
            ' box keeps its value and still counts.
            DirectCast(sender, Button).Tag = 0
            bchosen += 1
            bxclick += 1
        End If
        ' Pence values are relabelled, e.g. Tag "0.50" shows "£0.50" and becomes "50p", with a
        ' blue border.
        If DirectCast(sender, Button).Text = "£0.01" And haltgame = 0 Then
            DirectCast(sender, Button).Text = "1p"
            DirectCast(sender, Button).FlatAppearance.BorderColor = Color.Blue
        ElseIf DirectCast(sender, Button).Text = "£0.10" And haltgame = 0 Then
            DirectCast(sender, Button).Text = "10p"
            DirectCast(sender, Button).FlatAppearance.BorderColor = Color.Blue
        ElseIf DirectCast(sender, Button).Text = "£0.50" And haltgame = 0 Then
            DirectCast(sender, Button).Text = "50p"
            DirectCast(sender, Button).FlatAppearance.BorderColor = Color.Blue
        Else
            ' Pound values below 1000 get a blue border; larger ones keep the red border set
            ' above.
            If CDbl(DirectCast(sender, Button).Text) < 1000 And haltgame = 0 Then
                DirectCast(sender, Button).FlatAppearance.BorderColor = Color.Blue
            Else

            End If
        End If
        ' When the 20th box opens, only one other box and the player's remain. This enables the
        ' player's box and forces the last offer, once: later clicks open no box.
        If bchosen = 20 And bxclick > 0 Then
            Button23.Enabled = True
            bxclick = 3
        End If
        ' Reached either on the third box since the last offer or through the 20-box case just
        ' above.
        If bxclick = 3 Then
            haltgame = 1
            bankeroffer()
        End If
        ' Set after the checks, so the first click is handled only by the branch that picks the
        ' kept box.
        start = 1
    End Sub
    Sub bankeroffer()
        Number1 = CInt(Button1.Tag)
        Number2 = CInt(Button2.Tag)
        Number3 = CInt(Button3.Tag)
        Number4 = CInt(Button4.Tag)
        Number5 = CInt(Button5.Tag)
        Number6 = CInt(Button6.Tag)
        Number7 = CInt(Button7.Tag)
        Number8 = CInt(Button8.Tag)
        Number9 = CInt(Button9.Tag)
        Number10 = CInt(Button10.Tag)
        Number11 = CInt(Button11.Tag)
        Number12 = CInt(Button12.Tag)
        Number13 = CInt(Button13.Tag)
        Number14 = CInt(Button14.Tag)
        Number15 = CInt(Button15.Tag)
        Number16 = CInt(Button16.Tag)
        Number17 = CInt(Button17.Tag)
        Number18 = CInt(Button18.Tag)
        Number19 = CInt(Button19.Tag)
        Number20 = CInt(Button20.Tag)
        Number21 = CInt(Button21.Tag)
        Number22 = CInt(Button22.Tag)
        Dim Offer As Integer
        ' The sum covers unopened boxes plus the kept box, since opened ones were zeroed. CInt has
        ' already turned the pence strings into 0.
        Dim outcome As Integer = Number1 + Number2 + Number3 + Number4 + Number5 + Number6 + Number7 + Number8 + Number9 + Number10 + Number11 + Number12 + Number13 + Number14 + Number15 + Number16 + Number17 + Number18 + Number19 + Number20 + Number21 + Number22
        ' The divisor is always 22, not the count of boxes left. For example, remaining Tags
        ' summing 110000 give 110000 / 22 = 5000.
        Offer = CInt(outcome / 22)
        PictureBox1.Image = My.Resources.utilphone1
        TextBox1.Visible = True
        TextBox1.Text = "£" & Offer.ToString
        ' Resetting here starts the next count of three boxes.
        bxclick = 0
        ' The ring loops until PictureBox1_Click stops it.
        My.Computer.Audio.Play(My.Resources.phone06, AudioPlayMode.BackgroundLoop)
    End Sub

    ''' <summary>
    ''' Shows the congratulation text and exposes Button26; the game flags are left unchanged.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Label1.Text = "   Congratulations!!"
        Button26.Visible = True
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Panel1.Visible = False
        ' At 21 the kept box is enabled for opening. Setting bchosen to 25 keeps it above 20, so
        ' box clicks stay blocked.
        If bchosen = 21 Then
            Button23.Enabled = True
            bchosen = 25
            haltgame = 1
        Else
            ' Clearing the halt lets box clicks open boxes again until the next offer.
            haltgame = 0
        End If
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        DirectCast(sender, Button).BackColor = Color.White
        DirectCast(sender, Button).ForeColor = Color.Red
        DirectCast(sender, Button).BackgroundImage = Nothing
        DirectCast(sender, Button).FlatAppearance.BorderSize = 2
        DirectCast(sender, Button).Text = "£" + DirectCast(sender, Button).Tag
        DirectCast(sender, Button).Enabled = False
        Panel1.Visible = True
        Label1.Text = "    Congratulations!!"
        Button24.Visible = False
        Button25.Visible = False
        Button26.Visible = True
        ' TextBox1 now shows the kept value in place of the last offer.
        TextBox1.Text = "£" + DirectCast(sender, Button).Tag

        If DirectCast(sender, Button).Text = "£0.01" Then
            DirectCast(sender, Button).Text = "1p"
        ElseIf DirectCast(sender, Button).Text = "£0.10" Then
            DirectCast(sender, Button).Text = "10p"
        ElseIf DirectCast(sender, Button).Text = "£0.50" Then
            DirectCast(sender, Button).Text = "50p"
        Else
            ' Tag is a string here, so the comparison with 1000 relies on late-bound conversion to
            ' a number.
            If DirectCast(sender, Button).Tag < 1000 Then
                DirectCast(sender, Button).ForeColor = Color.Blue
            Else
                ' Values of 1000 or more reset bchosen to 20 and clear the halt.
                bchosen = 20
                haltgame = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts Vdealornodeal.exe as a new process, then closes this form.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Process.Start("Vdealornodeal.exe")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Always stops the ringing. Panel1 is shown only while an offer has halted the game.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        My.Computer.Audio.Stop()
        If haltgame = 1 Then
            PictureBox1.Image = My.Resources.utilphone2_05
            Panel1.Visible = True
        End If
    End Sub
End Class
