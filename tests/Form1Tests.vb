''' <summary>
''' Each test starts Form1 as the program does, answers its input box, marks edges with the two
''' pickers and Button6, and reads the list boxes that a tab's button fills.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Form1's constructor is expected to show a modal input box. The timer is started first so it
    ''' can tick on that box's message loop and answer it.
    ''' </summary>
    Private Shared Function Open(ByVal answer As String) As araye.Form1
        Dim answerer As New Timer With {.Interval = 50}
        AddHandler answerer.Tick,
            Sub()
                ' The open form that has an AcceptButton is taken to be the input box. Until the
                ' box appears, the tick returns and the timer tries again 50 ms later.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.AcceptButton IsNot Nothing)
                If box Is Nothing Then Return
                ' The timer stops before the click, so it cannot answer a second time.
                answerer.Stop()
                box.Controls.OfType(Of TextBox)().First().Text = answer
                box.AcceptButton.PerformClick()
            End Sub
        answerer.Start()
        Dim f As New araye.Form1()
        ' This runs once the constructor has returned, so the timer is no longer needed.
        answerer.Dispose()
        f.Show()
        Return f
    End Function

    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        Dim b = CType(f.Controls.Find(name, True)(0), Button)
        ' Selecting the button's tab first makes the button visible, so PerformClick acts on it.
        If TypeOf b.Parent Is TabPage Then CType(b.Parent.Parent, TabControl).SelectedTab = b.Parent
        b.PerformClick()
    End Sub

    ''' <summary>Opens Form1 for n nodes and marks each edge i-j as given, as a user would.</summary>
    Private Shared Function Graph(ByVal n As Integer, ByVal ParamArray edges As Integer()()) As araye.Form1
        Dim f = Open(n.ToString())
        For Each e In edges
            ' The pickers' Maximum is n (see StartTakesNodeCountFromInputBox), so an edge end
            ' outside that range fails the test here.
            CType(f.Controls.Find("NumericUpDown1", True)(0), NumericUpDown).Value = e(0)
            CType(f.Controls.Find("NumericUpDown2", True)(0), NumericUpDown).Value = e(1)
            Press(f, "Button6")
        Next
        Return f
    End Function

    ''' <summary>Triangle 1-2-3 with node 4 hanging from node 3.</summary>
    Private Shared Function Kite() As araye.Form1
        ' Degrees are 2, 2, 3 and 1 for nodes 1 to 4.
        Return Graph(4, {1, 2}, {1, 3}, {2, 3}, {3, 4})
    End Function

    Private Shared Function Lines(ByVal f As Form, ByVal name As String) As String()
        ' Each item becomes its ToString text, in list order.
        Return CType(f.Controls.Find(name, True)(0), ListBox).Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub StartTakesNodeCountFromInputBox()
        Using f = Open("5")
            Assert.Equal(5, f.n)
            Assert.Equal(5D, CType(f.Controls.Find("NumericUpDown1", True)(0), NumericUpDown).Maximum)
            Assert.Equal(5D, CType(f.Controls.Find("NumericUpDown2", True)(0), NumericUpDown).Maximum)
        End Using
        ' A non-numeric answer leaves n at 0.
        Using f = Open("abc")
            Assert.Equal(0, f.n)
        End Using
    End Sub

    <Fact>
    Public Sub ShowListsNeighboursAndColours()
        Using f = Kite()
            Press(f, "Button2")
            ' Each node gets a header line with its degree, followed by one line per neighbour in
            ' ascending order.
            Assert.Equal({"sum of column nods 1=2", "2", "3", "sum of column nods 2=2", "1", "3",
                          "sum of column nods 3=3", "1", "2", "4", "sum of column nods 4=1", "3"}, Lines(f, "ListBox1"))
            Assert.Equal({"1      :      1", "2      :      2", "3      :      4", "4      :      5"}, Lines(f, "ListBox3"))
        End Using
        Using f = Graph(10, {1, 10}, {2, 10})
            Press(f, "Button2")
            Assert.Equal({"sum of column nods 1=1", "10", "sum of column nods 2=1", "10"}, Lines(f, "ListBox1").Take(4))
            ' Nodes 1 and 2 fill 4 lines, and nodes 3 to 9 fill one header each (7 lines), so node
            ' 10's header is at index 11.
            Assert.Equal({"sum of column nods 10=2", "1", "2"}, Lines(f, "ListBox1").Skip(11))
            Press(f, "Button2")
            ' A second press adds the same ten colour lines again instead of replacing them.
            Assert.Equal(Lines(f, "ListBox3").Take(10), Lines(f, "ListBox3").Skip(10))
            Assert.Equal("10      :      3", Lines(f, "ListBox3")(9))
        End Using
    End Sub

    <Fact>
    Public Sub ShowMaxMinNodShowsLargestAndSmallestDegree()
        Using f = Graph(5, {1, 2}, {1, 3}, {2, 3}, {3, 4}, {4, 5})
            Press(f, "Button2")
            ' Button2 runs first so the degrees exist. The expected 3 and 1 belong to node 3 and
            ' node 5.
            Press(f, "Button1")
            Assert.Equal({"3", "1"}, Lines(f, "ListBox2"))
        End Using
        Using f = Open("abc")
            Press(f, "Button2")
            Press(f, "Button1")
            ' With no nodes, both values read 0.
            Assert.Equal({"0", "0"}, Lines(f, "ListBox2"))
        End Using
    End Sub

    <Fact>
    Public Sub BacktrackingColouring()
        Using f = Graph(5, {2, 3}, {5, 3}, {4, 5})
            Press(f, "Button3")
            ' All 10 pairs i<j of 5 nodes are listed, and ListBox5 marks each pair that is an edge
            ' with 1.
            Assert.Equal({"1and2", "1and3", "1and4", "1and5", "2and3", "2and4", "2and5", "3and4", "3and5", "4and5"}, Lines(f, "ListBox4"))
            Assert.Equal({"0", "0", "0", "0", "1", "0", "0", "0", "1", "1"}, Lines(f, "ListBox5"))
            ' Node 1 has no edges and shows colour 0.
            Assert.Equal({"1:0", "2:1", "3:2", "4:2", "5:1"}, Lines(f, "ListBox6"))
        End Using
        Using f = Open("abc")
            Press(f, "Button3")
            Assert.Empty(Lines(f, "ListBox6"))
        End Using
    End Sub

    <Fact>
    Public Sub MostConstrainedVariable()
        Using f = Kite()
            Press(f, "Button2")
            Press(f, "Button4")
            Assert.Equal({"1   :  3", "2   :  2", "3   :  1", "4   :  4"}, Lines(f, "ListBox7"))
            Assert.Equal({"1   :  3", "2   :  2", "3   :  1", "4   :  2"}, Lines(f, "ListBox8"))
            ' Pressing Button4 a second time appends four lines to ListBox8 that match the first
            ' four.
            Press(f, "Button3")
            Press(f, "Button4")
            Assert.Equal(Lines(f, "ListBox8").Take(4), Lines(f, "ListBox8").Skip(4))
        End Using
    End Sub

    <Fact>
    Public Sub ComposedWays()
        Using f = Kite()
            Press(f, "Button5")
            Assert.Equal({"1   :  3", "2   :  2", "3   :  1", "4   :  2"}, Lines(f, "ListBox9"))
        End Using
        ' Edge 3-1 is entered in reverse order, and Button5 gives its result without Button2 being
        ' pressed first.
        Using f = Graph(4, {1, 2}, {3, 1})
            Press(f, "Button5")
            Assert.Equal({"1   :  1", "2   :  2", "3   :  2", "4   :  2"}, Lines(f, "ListBox9"))
        End Using
        Using f = Open("abc")
            Press(f, "Button5")
            ' With zero nodes, Button5 adds nothing.
            Assert.Empty(Lines(f, "ListBox9"))
        End Using
    End Sub
End Class
