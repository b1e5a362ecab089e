''' <summary>
''' Drives amtp1.Form2 through its controls with PerformClick and checks labels, images and
''' visibility, treating Label5's band for each ImageList1 index as the expected answer. Band
''' mirrors that mapping, and SameImage compares two images pixel by pixel. Tests that use the
''' My.Forms default instances set them to Nothing at the end, so the next test gets a fresh form.
''' The others build their own form with Shown and dispose it. Because the test does not choose
''' which index Button6 draws, loops repeat the draw until every index or every band has appeared.
''' </summary>
Public Class FormTests
    ' Label5's band for an ImageList1 index, as Form2.vb's comment gives it.
    Private Shared Function Band(i As Integer) As String
        ' Boundaries: 0 to 9 give N, 10 to 20 give Q, 21 to 26 give R, and 27 or more give Z. For
        ' example, 20 gives Q and 21 gives R.
        If i < 10 Then Return "N"
        If i < 21 Then Return "Q"
        If i < 27 Then Return "R"
        Return "Z"
    End Function

    Private Shared Function SameImage(a As Image, b As Image) As Boolean
        ' Copying each image to a Bitmap makes GetPixel available, and a size mismatch returns
        ' False before the pixel loop.
        Dim x As New Bitmap(a), y As New Bitmap(b)
        If x.Size <> y.Size Then Return False
        For i = 0 To x.Width - 1
            For j = 0 To x.Height - 1
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    Private Shared Function Shown() As amtp1.Form2
        ' A separate instance keeps these tests apart from the My.Forms default Form2, and callers
        ' dispose it.
        Dim f As New amtp1.Form2()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartOpensForm2WithThirtyImages()
        Dim f = amtp1.My.MyProject.Forms.Form2
        f.Show()
        Assert.True(f.Visible)
        Assert.Equal("2. Ræðar tölur og óræðar.", f.Text)
        Assert.Equal(30, f.ImageList1.Images.Count)
        ' Two neighbouring images in band R must differ pixel for pixel.
        Assert.False(SameImage(f.ImageList1.Images(21), f.ImageList1.Images(22)))
        ' Dropping the default instance makes the next access create a new Form2.
        amtp1.My.MyProject.Forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub NextExampleShowsImageNumber1AndItsBand()
        Dim f = Shown()
        Dim seen As New HashSet(Of Integer)
        For k = 1 To 3000
            If seen.Count = 30 Then Exit For
            ' Setting Label1 and RadioButton2 beforehand shows that Button6 clears both.
            f.Label1.Text = "Rétt"
            f.RadioButton2.Checked = True
            f.Button6.PerformClick()
            seen.Add(f.number1)
            Assert.True(SameImage(f.ImageList1.Images(f.number1), f.PictureBox12.Image))
            Assert.Equal(Band(f.number1), f.Label5.Text)
            Assert.Equal("", f.Label1.Text)
            Assert.False(f.RadioButton1.Checked Or f.RadioButton2.Checked)
        Next
        Assert.Equal(30, seen.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ConfirmSaysRettOnlyForTheFittingChoice()
        Dim f = Shown()
        Dim seen As New HashSet(Of String)
        Do While seen.Count < 4
            f.Button6.PerformClick()
            seen.Add(f.Label5.Text)
            ' Only band R fits RadioButton2. Bands N, Q and Z fit RadioButton1.
            Dim irrational = Band(f.number1) = "R"
            f.RadioButton2.Checked = irrational
            f.RadioButton1.Checked = Not irrational
            f.Button5.PerformClick()
            Assert.Equal("Rétt", f.Label1.Text)
            f.RadioButton1.Checked = irrational
            f.RadioButton2.Checked = Not irrational
            f.Button5.PerformClick()
            Assert.Equal("Rangt", f.Label1.Text)
        Loop
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ConfirmSaysRangtBeforeADrawOrWithNoChoice()
        Dim f = Shown()
        ' Before any draw, either choice is answered Rangt.
        For Each choice In {f.RadioButton1, f.RadioButton2}
            choice.Checked = True
            f.Button5.PerformClick()
            Assert.Equal("Rangt", f.Label1.Text)
        Next
        ' After a draw no choice is checked, so confirming right away also gives Rangt.
        f.Button6.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal("Rangt", f.Label1.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SkiptaGoesToForm4AndBackKeepingForm2()
        Dim f2 = amtp1.My.MyProject.Forms.Form2
        f2.Show()
        f2.Button6.PerformClick()
        f2.RadioButton1.Checked = True
        f2.Button5.PerformClick()
        ' Both are captured so the round trip can be shown to leave Form2's state unchanged.
        Dim picture = f2.PictureBox12.Image, answer = f2.Label1.Text
        f2.Button4.PerformClick()
        Dim f4 = amtp1.My.MyProject.Forms.Form4
        Assert.False(f2.Visible)
        Assert.True(f4.Visible)
        f4.Button1.PerformClick()
        Assert.False(f4.Visible)
        Assert.True(f2.Visible)
        ' Form4 brings back the same default Form2 object rather than a new one.
        Assert.Same(f2, amtp1.My.MyProject.Forms.Form2)
        Assert.Same(picture, f2.PictureBox12.Image)
        Assert.Equal(answer, f2.Label1.Text)
        amtp1.My.MyProject.Forms.Form2 = Nothing
        amtp1.My.MyProject.Forms.Form4 = Nothing
    End Sub
End Class
