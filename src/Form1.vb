''' <summary>
''' Generates a week of random whole-number temperatures in t(1) to t(7), leaving t(0) unused, and
''' lets separate buttons report on that shared array: the weekly average, the positive days, groups
''' of equal temperatures, and an ascending sort. Button1 should run first, because the other
''' handlers only read t, which is all zeros until it is filled. Button5 sorts t in place, so any
''' later report sees the sorted order instead of the original day order. Results are appended to
''' the list boxes, and only Button6 clears them.
''' </summary>
Public Class Form1
    Public t(7) As Single
    Public z, k As Integer
    Public n As Integer
    Public a, z1 As Single


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Randomize()
        For i = 1 To 7 ' формирование массива
            ' Rnd() is in [0, 1), so Int(20 * Rnd()) is 0 to 19 and the stored value is -10 to 9.
            t(i) = Int(20 * Rnd()) - 10
            ListBox1.Items.Add("  " & "t(" & i & ")   =" & vbTab & t(i))
        Next i
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        z = 0
        For i = 1 To 7         ' средняя температура недели'
            z = z + t(i)
        Next i
        ' z is an integer sum, but z / 7 divides as floating point; for example, a sum of 10 gives
        ' about 1.4286, shown as 1.43.
        z1 = (z / 7)
        ListBox1.Items.Add("")
        ListBox1.Items.Add("средняя температура недели: " & Format(z1, "##0.##"))
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The count restarts on each click, but ListBox2 keeps the earlier lines.
        k = 0
        For i = 1 To 7 ' поиск колличества положительных температур недели
            If t(i) > 0 Then
                k = k + 1
                ListBox2.Items.Add("   t(" & i & ")  =   " & t(i) & vbTab & vbTab & "k  =  " & k)
            End If
        Next i
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim j As Integer
        For i = 1 To 7  ' поиск дней  одинаковых температур 
            n = 0
            For j = i + 1 To 7
                If t(i) = t(j) Then
                    ' The search starts at index 1 to skip the unused t(0), and the test passes
                    ' only when i is the first day holding this value. This lists each group once:
                    ' if days 2, 5 and 6 are equal, i = 2 adds days 5 and 6, and i = 5 adds
                    ' nothing.
                    If Array.IndexOf(t, t(i), 1) = i Then
                        ListBox3.Items.Add("   t(" & j & ")  =  " & t(j)) : n = n + 1
                    End If
                End If
            Next j

            ' The first day of a group is added after its matches.
            If n <> 0 Then ListBox3.Items.Add("   t(" & i & ")  =  " & t(i))
        Next i
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Seven passes of adjacent swaps over the six pairs fully sort the seven values in
        ' ascending order.
        For i = 1 To 7 ' сортировка массива
            For j = 1 To 6
                If t(j) > t(j + 1) Then
                    a = t(j)
                    t(j) = t(j + 1)
                    t(j + 1) = a
                End If
            Next j
        Next i

        For i = 1 To 7
            ListBox4.Items.Add("   t(" & i & ")  =  " & t(i))
        Next i
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Visible = False
        Form2.Visible = True
        Form3.Visible = False
        Form4.Visible = False
        Form5.Visible = False
        Form6.Visible = False
    End Sub
End Class
