' Shows a random die face: each click draws a whole number and loads the matching image resource
' into the picture box.
Imports System.Resources
Imports TerningKast.My.Resources
Public Class Form1

    Private Sub Kast_Click(sender As Object, e As EventArgs) Handles Kast.Click
        Dim Kast As Integer
        ' Rnd returns a value in [0,1), so Ceiling gives 1 to 6, e.g. 0.41*6=2.46 rounds up to 3;
        ' only an exact 0 gives 0.
        Kast = Math.Ceiling(Rnd() * 6)
        If Kast = 1 Then
            PictureBox1.Image = My.Resources._1
        ElseIf Kast = 2 Then
            PictureBox1.Image = My.Resources._2
        ElseIf Kast = 3 Then
            PictureBox1.Image = My.Resources._3
        ElseIf Kast = 4 Then
            PictureBox1.Image = My.Resources._4
        ElseIf Kast = 5 Then
            PictureBox1.Image = My.Resources._5
        ElseIf Kast = 6 Then
            PictureBox1.Image = My.Resources._6
        Else
            ' Reached only when the roll is 0.
            PictureBox1.Image = My.Resources.Err

        End If

    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer; without it each launch repeats the same rolls.
        Randomize()

    End Sub
End Class
