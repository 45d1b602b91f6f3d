Namespace Shapes
Public Class Form1
    ''' <summary>
    ''' Clears every input and result, makes all three inputs visible again, then relabels and hides
    ''' boxes for the chosen shape, so boxes hidden for the previous shape come back.
    ''' </summary>
    Private Sub lstShapes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstShapes.SelectedIndexChanged

        Label2.Visible = True
        Label3.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        lblHeading.Text = ""
        lblResult.Text = ""

        ' Any item other than the three named ones gets the cylinder layout, which Button1_Click's
        ' Else branch matches.
        If (lstShapes.SelectedItem = "Triangle") Then
            Label1.Text = "Base"
            Label2.Text = "Height"
            Label3.Visible = False
            TextBox3.Visible = False
            lblHeading.Text = "Area of Triangle:"

        ElseIf (lstShapes.SelectedItem = "Trapezoid") Then
            Label1.Text = "Base 1"
            Label2.Text = "Base 2"
            Label3.Text = "Height"
            lblHeading.Text = "Area of Trapezoid:"

        ElseIf (lstShapes.SelectedItem = "Circle") Then
            Label1.Text = "Radius"
            Label2.Visible = False
            Label3.Visible = False
            TextBox2.Visible = False
            TextBox3.Visible = False
            lblHeading.Text = "Area of Circle:"
        Else

            Label1.Text = "Radius"
            Label2.Text = "Height"
            Label3.Visible = False
            TextBox3.Visible = False
            lblHeading.Text = "Volume of Cylinder:"

        End If
    End Sub

    ''' <summary>
    ''' Uses the same shape test as the selection handler to choose which text boxes to read.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Answer As Double
        Try
            If (lstShapes.SelectedItem = "Triangle") Then
                ' Empty or non-numeric text throws InvalidCastException, caught below. For
                ' example, base 6 and height 4 give 12.
                Answer = (TextBox1.Text * TextBox2.Text) / 2
            ElseIf (lstShapes.SelectedItem = "Trapezoid") Then
                ' CDbl turns the bases into numbers before adding, because + on two strings would
                ' join them. For example, bases 3 and 5 with height 2 give 8.
                Answer = (CDbl(TextBox1.Text) + CDbl(TextBox2.Text)) / 2 * TextBox3.Text
            ElseIf (lstShapes.SelectedItem = "Circle") Then
                ' For example, radius 2 gives about 12.566.
                Answer = Math.PI * TextBox1.Text * TextBox1.Text
            Else
                ' For example, radius 1 and height 3 give about 9.425.
                Answer = Math.PI * TextBox1.Text * TextBox1.Text * TextBox2.Text
            End If
            lblResult.Text = Answer
        Catch ex As InvalidCastException
            lblResult.Text = "Enter a number in each field."
        End Try
    End Sub

End Class
End Namespace
