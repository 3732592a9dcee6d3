' Each job of Form1: the form is shown, t is set where the job reads it, the button is clicked
' and the list box is read.
Public Class Form1Tests
    ''' <summary>
    ''' Shows a new Form1 first, then copies the given temperatures into t from index 1, so week(0)
    ''' becomes t(1); with no values, t keeps what Form1 put there.
    ''' </summary>
    Private Shared Function Shown(ParamArray week As Single()) As Form1
        Dim f As New Form1
        f.Show()
        Array.Copy(week, 0, f.t, 1, week.Length)
        Return f
    End Function

    Private Shared Function Lines(f As Form1, name As String) As String()
        ' Looks the list box up by name among the form's top-level controls and returns each
        ' item's text in display order.
        Return CType(f.Controls(name), ListBox).Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub Button1FormsSevenWholeDaysFromMinus10To9()
        Dim f = Shown()
        f.Button1.PerformClick()
        Dim formed = Lines(f, "ListBox1")
        Assert.Equal(7, formed.Length)
        For i = 1 To 7
            Assert.Equal("  t(" & i & ")   =" & vbTab & f.t(i), formed(i - 1))
            ' Each formed day must be a whole number from -10 to 9.
            Assert.InRange(f.t(i), -10.0F, 9.0F)
            Assert.Equal(Math.Floor(f.t(i)), f.t(i))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Button2AddsTheWeeksAverage()
        ' Invariant culture makes the average print with a dot; here (1+2+2-3+0+5+2)/7 = 9/7 ≈
        ' 1.2857, shown as 1.29.
        Globalization.CultureInfo.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f = Shown(1, 2, 2, -3, 0, 5, 2)
        f.Button2.PerformClick()
        Assert.Equal({"", "средняя температура недели: 1.29"}, Lines(f, "ListBox1"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Button3CountsDaysAboveZeroFromZeroEachClick()
        Dim f = Shown(1, -2, 3, 0, 0, 0, 0)
        f.Button3.PerformClick()
        ' The second click repeats the same two lines, so k restarts at zero on each click while
        ' ListBox2 keeps the earlier lines; the zero days are not counted.
        f.Button3.PerformClick()
        Dim once = {"   t(1)  =   1" & vbTab & vbTab & "k  =  1", "   t(3)  =   3" & vbTab & vbTab & "k  =  2"}
        Assert.Equal(once.Concat(once).ToArray(), Lines(f, "ListBox2"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Button4ListsTheMatchesThenTheDayAndSkipsADayEqualToAnEarlierDay()
        Dim f = Shown(0, 3, 0, 7, -1, 4, 8)
        f.Button4.PerformClick()
        ' t(1)=0 matches only t(3), so the match is listed, then t(1) itself.
        Assert.Equal({"   t(3)  =  0", "   t(1)  =  0"}, Lines(f, "ListBox3"))
        f.Close()
        f = Shown(1, 2, 2, -3, 0, 5, 2)
        f.Button4.PerformClick()
        ' t(3) is not searched again because it equals the earlier t(2), so only t(2)'s group
        ' appears.
        Assert.Equal({"   t(3)  =  2", "   t(7)  =  2", "   t(2)  =  2"}, Lines(f, "ListBox3"))
        f.Close()
        f = Shown(2, 5, 2, 2, 1, 5, 3)
        f.Button4.PerformClick()
        Assert.Equal({"   t(3)  =  2", "   t(4)  =  2", "   t(1)  =  2", "   t(6)  =  5", "   t(2)  =  5"}, Lines(f, "ListBox3"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Button5SortsTInPlaceSmallestFirst()
        Dim f = Shown(1, 2, 2, -3, 0, 5, 2)
        f.Button5.PerformClick()
        ' Skip(1) leaves out index 0, which holds no day.
        Assert.Equal(New Single() {-3, 0, 1, 2, 2, 2, 5}, f.t.Skip(1).ToArray())
        Assert.Equal({"   t(1)  =  -3", "   t(2)  =  0", "   t(3)  =  1", "   t(4)  =  2",
                      "   t(5)  =  2", "   t(6)  =  2", "   t(7)  =  5"}, Lines(f, "ListBox4"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Button6EmptiesAllFourLists()
        Dim f = Shown(1, 2, 2, -3, 0, 5, 2)
        ' The lists are filled first, so finding them empty shows that Button6 cleared them.
        For Each b In {f.Button2, f.Button3, f.Button4, f.Button5, f.Button6}
            b.PerformClick()
        Next
        For Each name In {"ListBox1", "ListBox2", "ListBox3", "ListBox4"}
            Assert.Empty(Lines(f, name))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Button7HidesForm1AndShowsForm2Only()
        Dim f = Shown()
        f.Button7.PerformClick()
        Assert.False(f.Visible)
        ' Besides Form1, Form2 must be the only visible open form.
        Dim others = Application.OpenForms.Cast(Of Form).Where(Function(w) w.Visible AndAlso Not TypeOf w Is Form1)
        Assert.IsType(Of Form2)(Assert.Single(others)).Close()
        f.Close()
    End Sub
End Class
