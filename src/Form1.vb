Public Class Form1
    ''' <summary>
    ''' Runs while the form is built, before any array field below is sized, so every array holds
    ''' indices 0 to n; the loops use 1 to n. Val turns non-numeric input into 0.
    ''' </summary>
    Public n As Integer = Val(InputBox("تعداد گره های گراف را وارد کنید", "وارد کردن عدد", 5))
    ''' <summary>
    ''' These field initializers depend on n being declared above them; moving them before n would
    ''' size them from 0.
    ''' </summary>
    Dim cna(n) As Integer
    Dim c2(n) As Integer
    Dim b(n) As String
    Dim c(n) As Integer
    Dim counter As Integer
    Dim a(n, n) As Integer
    Dim m As Integer = 1
    Dim p As Integer = 3
    Public Vcolor(n) As Integer
    Dim color As Integer
    Dim mem As Integer
    Dim s As New Queue
    Dim number As Integer
    Dim found As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim max As Integer = c(n)
        Dim min As Integer = c(n)
        For i As Integer = 1 To n Step 1
            If c(i) > max Then
                max = c(i)
            End If
            If c(i) < min Then
                min = c(i)
            End If
        Next
        ListBox2.Items.Add(max)
        ListBox2.Items.Add(min)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Items.Clear()

        'این کار برای بر قرار سازی تقارن ماتریکس 
        'است 
        For i As Integer = 1 To n
            For j As Integer = 1 To n
                If a(i, j) = 1 Then
                    a(j, i) = 1
                End If
            Next
        Next


        Dim watch As New Stopwatch

        watch.Start()


        'آرایه استرینگ قسمت دوم زیر برنامه

        b(0) = "0"


        For i As Integer = 1 To n Step 1
            ' The leading "0" puts neighbours from index 1 of the split. Neighbours are joined with a
            ' space, so for node 1 with neighbours 2 and 4, b(1) = "0 2 4".
            Dim h As String = "0"
            Dim l As Integer = 0
            For j As Integer = 1 To n Step 1
                If a(i, j) <> 0 Then
                    l = l + 1
                    h = h & " " & j.ToString


                End If
            Next
            c(i) = l
            b(i) = h
        Next
        'چاپ برای آگاهی از سطر و ستون های نا صفر

        For i As Integer = 1 To b.Length - 1 Step +1


            ListBox1.Items.Add("sum of column nods " & i & "=" & c(i).ToString)
            Dim neighbours As String() = b(i).Split(" "c)


            For j As Integer = 1 To neighbours.Length - 1 Step +1


                ListBox1.Items.Add(neighbours(j))

            Next
        Next
        Dim f(n) As Integer
        m = 1

        For i As Integer = 1 To b.Length - 1 Step +1
            Dim neighbours As String() = b(i).Split(" "c)

            For j As Integer = 1 To neighbours.Length - 1 Step +1

                If f(Val(neighbours(j))) <> 0 Then

                    m += 1

                End If
            Next
            f(i) = m
            ListBox3.Items.Add(i.ToString & "      :      " & f(i))

        Next
        watch.Stop()

        TabPage1.Text = watch.ElapsedMilliseconds


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim watch As New Stopwatch

        watch.Start()

        'در این بخش میخواهم ماتریس مربعی را پایین مثلثی کنم

        For i As Integer = 1 To n
            For j As Integer = 1 To n
                ' Each upper entry is folded into its mirror below the diagonal and then cleared, so
                ' the checks only need earlier-numbered nodes.
                If i <> j And i < j Then
                    ListBox4.Items.Add(i & "and" & j)
                    a(j, i) = a(i, j) Or a(j, i)
                    a(i, j) = 0
                    ListBox5.Items.Add(a(j, i))
                End If
                If i = j Then
                    a(i, j) = 0
                End If
            Next
        Next

        found = False
        If n > 0 Then coloring1(1)

        For i As Integer = 1 To n Step 1

            ListBox6.Items.Add(i & ":" & Vcolor(i))
        Next

        watch.Stop()

        TabPage2.Text = watch.ElapsedMilliseconds

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The limits set in Form1_Load keep both indices between 0 and n.
        a(NumericUpDown1.Value, NumericUpDown2.Value) = 1
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown1.Maximum = n
        NumericUpDown1.Minimum = 0
        NumericUpDown2.Maximum = n
        NumericUpDown2.Minimum = 0
    End Sub

    Private Sub coloring1(ByVal i As Integer)

        Dim color As Integer

        If promising1(i) = True Then
            If i = n Then
                found = True
            Else
                ' Only colours 1 and 2 are tried for the next node.
                For color = 1 To 2
                    Vcolor(i + 1) = color
                    coloring1(i + 1)
                    If found Then Exit For
                Next
            End If
        Else
            color += 1
            Vcolor(i) = color
            promising1(i)
        End If
    End Sub

    Private Function promising1(ByVal i As Integer) As Boolean
        Dim j As Integer = 1
        Dim verify As Boolean = True
        While j < i AndAlso verify = True
            ' Only nodes before i are checked; they are the ones already coloured in this pass.
            If a(i, j) <> 0 AndAlso Vcolor(i) = Vcolor(j) Then
                verify = False
            End If
            j += 1
        End While
        Return verify
    End Function
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim watch As New Stopwatch

        'بخش اول برنامه در ریختن عناصر ستون در یک آرایه
        'و سورت کردن آن
        watch.Start()


        'متغیر های دو بخش اول برنامه 

        Dim max As Integer = 0
        Dim checked(n) As Boolean
        Dim status As Boolean
        Dim i As Integer = 1
        Dim c2(n) As Integer


        While i <= n

            max = 0
            Dim idx As Integer = 0
            'در این حلقه میخواهیم ماکزمم را پیدا میکنیم
            For ii As Integer = 1 To n
                ' With <=, ties go to the highest index. If c was never filled, all degrees are 0
                ' and the order is n, n-1, ..., 1.
                If max <= c(ii) And checked(ii) = False Then
                    max = c(ii)
                    idx = ii

                End If
            Next

            c2(i) = idx
            checked(idx) = True
            i += 1
        End While
        'چاپ برای اطمینان سازی از مرتب شدن اعداد
        For ii As Integer = 1 To n
            ListBox7.Items.Add(ii & "   :  " & c2(ii))
        Next

        'بخش دوم برنامه اختصاص درایه به سطر ها

        Dim nodeColor(n) As Integer
        Dim m As Integer = 1
        Dim ju As Integer = 1
        While ju <= n
            ' Re-created for each node, so colours marked for one node do not carry to the next.
            Dim used(n) As Boolean
            For k As Integer = 1 To n
                If (a(c2(ju), k) = 1 Or a(k, c2(ju)) = 1) Then

                    If nodeColor(k) <> 0 Then
                        used(nodeColor(k)) = True
                        status = True
                    End If
                End If
            Next
            If status Then
                ' The smallest colour that no coloured neighbour uses; nodeColor(k) = 0 means node
                ' k has no colour yet.
                For counter As Integer = 1 To n

                    If used(counter) = False Then

                        nodeColor(c2(ju)) = counter
                        Exit For
                    End If

                Next

            Else

                nodeColor(c2(ju)) = 1
            End If

            ju = ju + 1

        End While
        For ii As Integer = 1 To n
            ListBox8.Items.Add(ii & "   :  " & nodeColor(ii))

        Next

        watch.Stop()

        TabPage3.Text = watch.ElapsedMilliseconds
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim watch As New Stopwatch
        'در این بخش میخواهیم این ماتریس را پایین مثلثی کنیم
        For i As Integer = 1 To n
            For j As Integer = 1 To n
                If i <> j And i < j Then
                    a(j, i) = a(i, j) Or a(j, i)
                    a(i, j) = 0
                End If
                If i = j Then
                    a(i, j) = 0
                End If
            Next
        Next
        'محاسبه درجه
        Dim v As Integer = 1
        ' Started after the fold, so the time shown leaves it out.
        watch.Start()
        For i As Integer = 1 To n
            Dim degree As Integer = 0
            v = 1
            ' The fold keeps each edge in the lower triangle, so edges to lower-numbered nodes are
            ' in row i and those to higher-numbered nodes in column i. With edges 1-3 and 2-3,
            ' c(3) = 2 and c(1) = 1.
            While (v <= n)
                If a(i, v) = 1 Or a(v, i) = 1 Then
                    degree += 1
                End If
                v += 1
            End While
            c(i) = degree
        Next
        'مرتب سازی اعداد 
        Dim max, idx As Integer
        Dim checked(n) As Boolean
        Dim k As Integer = 1
        While (k <= n)
            max = 0
            idx = 0
            For j As Integer = 1 To n
                If max <= c(j) And Not checked(j) Then
                    max = c(j)
                    idx = j
                End If
            Next
            ' This writes the field c2 that coloring2 reads; Button4 declares its own local c2, so
            ' its order never reaches coloring2.
            c2(k) = idx
            checked(idx) = True
            k += 1
        End While

        'ریختن اعداد در صف

        For number = 1 To n
            s.Enqueue(c2(number))
        Next

        '-----------


        found = False
        If n > 0 Then
            cna(c2(1)) = 1
            ' The first node in the order already has colour 1; the recursion then tries colours 2 to
            ' 5 for later nodes.
            coloring2(1)
        End If

        For i As Integer = 1 To n

            ListBox9.Items.Add(i & "   :  " & cna(i))
        Next


        watch.Stop()
        TabPage4.Text = watch.ElapsedMilliseconds
    End Sub

    Private Sub coloring2(ByVal i As Integer)

        If promising2(c2(i)) = True Then
            If i = n Then
                found = True
            Else
                For Col As Integer = 2 To 5 Step 1
                    cna(c2(i + 1)) = Col
                    coloring2(i + 1)
                    If found Then Exit For
                Next
            End If
        Else
        End If
    End Sub
    Private Function promising2(ByVal c As Integer) As Boolean
        Dim i As Integer = 1
        Dim verify As Boolean = True
        While (c2(i) <> c) AndAlso verify = True
            ' Only the nodes before c in the order c2 are checked; they are the ones already
            ' coloured. The fold keeps each edge below the diagonal, so both a(c, x) and a(x, c)
            ' are read.
            If (a(c, c2(i)) = 1 Or a(c2(i), c) = 1) AndAlso cna(c) = cna(c2(i)) Then
                verify = False
            End If
            i += 1
        End While
        Return verify
    End Function
End Class
