''' <summary>
''' A picture quiz: Button6 draws a random index, shows that ImageList1 image and stores its
''' category letter in Label5; the user picks a radio button, and Button5 compares the choice with
''' the letter and writes "Rétt" or "Rangt" to Label1. Button6 must run before Button5; otherwise
''' Label5 still holds its designer text. Button4 hides this form and shows Form4.
''' </summary>
Public Class Form2
    Public rng As Random = New Random
    ''' <summary>
    ''' Last index drawn by Button6, kept after the handler ends.
    ''' </summary>
    Public number1 As Integer
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Label1.Text = ""
        ' Both options are cleared for each new image, so with no new choice Button5 falls to
        ' "Rangt".
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        Dim rng As New System.Random
        ' Draws a value from 0 to 29, which is used directly as the ImageList1 index.
        number1 = rng.Next(30)
        PictureBox12.Image = ImageList1.Images(number1)
        ' Category bands: 0–9 is N, 10–20 is Q, 21–26 is R, 27–29 is Z.
        If number1 < 10 Then
            Label5.Text = "N"
        ElseIf number1 > 9 And number1 < 21 Then
            Label5.Text = "Q"
        ElseIf number1 > 20 And number1 < 27 Then
            Label5.Text = "R"
        ElseIf number1 > 26 And number1 < 30 Then
            Label5.Text = "Z"
        Else
            Label1.Text = ""
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hides this form rather than closing it, so its state remains when shown again.
        Me.Visible = False
        Form4.Visible = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' N, Q and Z expect RadioButton1 and R expects RadioButton2; for example, 23 gives R, so
        ' only RadioButton2 scores "Rétt".
        If Label5.Text = "N" And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf Label5.Text = "Q" And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf Label5.Text = "R" And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf Label5.Text = "Z" And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        Else
            Label1.Text = "Rangt"
        End If
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click

    End Sub
End Class
