' Drives Shapes.Form1 as the program does: show it, pick a shape, type the measures, click Find Result.
Public Class FormTests

    Private Shared Sub Choose(form As Form1, shape As String)
        CType(form.Controls("lstShapes"), ListBox).SelectedItem = shape
    End Sub

    Private Shared Function Pick(shape As String) As Form1
        ' Show is needed before any check of visibility, because a child control reports Visible
        ' as False while its form is hidden, so Fields would see no captions.
        Dim form As New Form1()
        form.Show()
        Choose(form, shape)
        Return form
    End Function

    ' The captions of the fields that are shown, in order.
    Private Shared Function Fields(form As Form1) As String
        ' Only the first three label and text box pairs are checked, and a pair counts only when
        ' both are visible, so Triangle gives "Base,Height".
        Return String.Join(",", From i In {1, 2, 3}
                                Where form.Controls("Label" & i).Visible AndAlso form.Controls("TextBox" & i).Visible
                                Select form.Controls("Label" & i).Text)
    End Function

    ' Types the measures into the fields in order and clicks Find Result.
    Private Shared Sub Enter(form As Form1, ParamArray measures() As String)
        ' The measures fill TextBox1 onward, and any field past the last measure keeps its text.
        For i = 0 To measures.Length - 1
            form.Controls("TextBox" & (i + 1)).Text = measures(i)
        Next
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    Private Shared Function Find(shape As String, ParamArray measures() As String) As String
        ' Using disposes the form even though Return leaves the block early.
        Using form = Pick(shape)
            Enter(form, measures)
            Return form.Controls("lblResult").Text
        End Using
    End Function

    <Fact>
    Public Sub StartOpensForm1()
        ' My.MyApplication is built by reflection and its non-public OnCreateMainForm is invoked,
        ' so MainForm can be checked without running the application.
        Dim app = Activator.CreateInstance(GetType(Form1).Assembly.GetType("My.MyApplication"))
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app))
    End Sub

    <Fact>
    Public Sub ChoosingAShapeShowsItsFieldsAndClearsTheLast()
        Using form = Pick("Triangle")
            Assert.Equal("Base,Height", Fields(form))
            Assert.Equal("Area of Triangle:", form.Controls("lblHeading").Text)
            Enter(form, "6", "4")

            Choose(form, "Trapezoid")
            Assert.Equal("Base 1,Base 2,Height", Fields(form))
            ' The three texts are joined, so the check passes only when each one is empty.
            Assert.Equal("", form.Controls("TextBox1").Text & form.Controls("TextBox2").Text & form.Controls("lblResult").Text)
            Choose(form, "Circle")
            Assert.Equal("Radius", Fields(form))
            Choose(form, "Cylinder")
            Assert.Equal("Radius,Height", Fields(form))
            Assert.Equal("Volume of Cylinder:", form.Controls("lblHeading").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FindResultGivesTheAreaOrVolume()
        ' Triangle is 6 × 4 / 2 = 12, and Trapezoid is (3 + 5) / 2 × 4 = 16.
        Assert.Equal("12", Find("Triangle", "6", "4"))
        Assert.Equal("16", Find("Trapezoid", "3", "5", "4"))
        ' The result text is parsed to a Double and matched to 10 decimal places: π × 2² for the
        ' circle and π × 2² × 3 for the cylinder.
        Assert.Equal(Math.PI * 4, CDbl(Find("Circle", "2")), 10)
        Assert.Equal(Math.PI * 12, CDbl(Find("Cylinder", "2", "3")), 10)
        ' A blank field gives the message in place of a result.
        Assert.Equal("Enter a number in each field.", Find("Triangle", "", "4"))
    End Sub

End Class
