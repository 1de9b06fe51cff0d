''' <summary>
''' Drives Form1 as a user does: the form shown, its buttons pressed, cells clicked through the
''' ShapeContainer at their place, results read from the row labels and TextBox1.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The list as it reads with no cell drawn: eight row bytes joined by comma and space, which
    ''' AssertRows compares against.
    ''' </summary>
    Private Const AllZero As String = "0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00"

    ''' <summary>
    ''' Show followed by DoEvents lets the form's pending messages run before any test reads or
    ''' clicks it; each test disposes the form through Using.
    ''' </summary>
    Private Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Reflection reaches the protected OnMouseClick through Control, and the call dispatches to
    ''' ShapeContainer's override, which hands the point to the first shape whose HitTest contains
    ''' it.
    ''' </summary>
    Private Shared Sub ClickAt(ByVal form As Form1, ByVal x As Integer, ByVal y As Integer)
        Dim container = form.Controls("ShapeContainer1")
        Dim onMouseClick = GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        onMouseClick.Invoke(container, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' Cell n (1 to 40) sits in row (n - 1) \ 5, column (n - 1) Mod 5 of the designer's grid.
    Private Shared Sub ClickCell(ByVal form As Form1, ByVal n As Integer)
        ' The grid starts at 41,13 with a 22-pixel step, and the extra 10 aims inside the cell
        ' rather than at its corner; for cell 7, column 1 and row 1 give x 73 and y 45.
        ClickAt(form, 41 + 22 * ((n - 1) Mod 5) + 10, 13 + 22 * ((n - 1) \ 5) + 10)
    End Sub

    Private Shared Sub Press(ByVal form As Form1, ByVal button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the form's non-public field _RectangleShapeN and returns its BackStyle: 1 means drawn,
    ''' 0 means clear.
    ''' </summary>
    Private Shared Function Cell(ByVal form As Form1, ByVal n As Integer) As Integer
        Dim field = GetType(Form1).GetField("_RectangleShape" & n, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return CType(field.GetValue(form), RectangleShape).BackStyle
    End Function

    ' The row labels, joined as the list is, and the list in TextBox1 both read expected.
    Private Shared Sub AssertRows(ByVal form As Form1, ByVal expected As String)
        ' The eight labels are joined with the same comma-space separator as the list, so one
        ' expected string can check both.
        Dim labels As New List(Of String)
        For row = 1 To 8
            labels.Add(form.Controls("Label" & row).Text)
        Next
        Assert.Equal(expected, String.Join(", ", labels))
        Assert.Equal(expected, form.Controls("TextBox1").Text)
    End Sub

    Private Shared Sub AssertEveryCell(ByVal form As Form1, ByVal style As Integer)
        For n = 1 To 40
            Assert.Equal(style, Cell(form, n))
        Next
    End Sub

    <Fact>
    Public Sub StartShowsAClearGridAndAListOfZeros()
        Using form = Open()
            Assert.Equal("CYBEZA LCD Konverter", form.Text)
            AssertEveryCell(form, 0)
            AssertRows(form, AllZero)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingCellsDrawsThemAndSetsTheRowByte()
        Using form = Open()
            ' Cells 1, 3 and 4 are row 0, columns 0, 2 and 3, giving 0x10 + 0x04 + 0x02 = 0x16 for
            ' row 0.
            ClickCell(form, 1)
            ClickCell(form, 3)
            ClickCell(form, 4)
            Assert.Equal(1, Cell(form, 1))
            Assert.Equal(0, Cell(form, 2))
            AssertRows(form, "0x16, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00")
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsEveryCell()
        Using form = Open()
            ' Set runs first so that Reset has drawn cells to clear.
            Press(form, "Button2")
            Press(form, "Button1")
            AssertEveryCell(form, 0)
            AssertRows(form, AllZero)
        End Using
    End Sub

    <Fact>
    Public Sub SetFillsEveryCell()
        Using form = Open()
            Press(form, "Button2")
            AssertEveryCell(form, 1)
            ' With all five columns drawn, each row reads 0x10 + 0x08 + 0x04 + 0x02 + 0x01 = 0x1F.
            AssertRows(form, "0x1F, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F")
        End Using
    End Sub

    <Fact>
    Public Sub NegativInvertsEveryCell()
        Using form = Open()
            ClickCell(form, 1)
            ClickCell(form, 3)
            ClickCell(form, 4)
            ' Inverting flips the five bits of each row: 0x16 becomes 0x09 and each empty row
            ' becomes 0x1F; a second press restores the first state.
            Press(form, "Button3")
            Assert.Equal(0, Cell(form, 1))
            Assert.Equal(1, Cell(form, 2))
            AssertRows(form, "0x09, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F, 0x1F")
            Press(form, "Button3")
            AssertRows(form, "0x16, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00")
        End Using
    End Sub

    <Fact>
    Public Sub TheReadOnlyTextBoxHoldsTheListToCopy()
        Using form = Open()
            ' Cell 40 is row 7, column 4, the rightmost bit, so the last byte reads 0x01.
            ClickCell(form, 40)
            Dim box = CType(form.Controls("TextBox1"), TextBox)
            Assert.True(box.ReadOnly)
            box.SelectAll()
            Assert.Equal("0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x01", box.SelectedText)
        End Using
    End Sub

    ' Each cell, alone, sets its own bit (leftmost 0x10 to rightmost 0x01) in its own row's label
    ' and in its row's place in the list.
    <Fact>
    Public Sub EachCellSetsItsOwnBitInItsOwnRow()
        Using form = Open()
            For n = 1 To 40
                ' Reset before each click leaves only one bit set. For example, n = 8 gives row 1,
                ' column 2 and 0x10 >> 2 = 0x04.
                Press(form, "Button1")
                ClickCell(form, n)
                Dim expected(7) As String
                For row = 0 To 7
                    expected(row) = "0x00"
                Next
                expected((n - 1) \ 5) = "0x" & (&H10 >> ((n - 1) Mod 5)).ToString("X2")
                AssertRows(form, String.Join(", ", expected))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ASecondClickClearsTheCell()
        Using form = Open()
            ' A second click on the same cell toggles its BackStyle back to 0.
            ClickCell(form, 7)
            ClickCell(form, 7)
            Assert.Equal(0, Cell(form, 7))
            AssertRows(form, AllZero)
        End Using
    End Sub

    <Fact>
    Public Sub AClickBetweenCellsChangesNothing()
        Using form = Open()
            ' x 62 lies one pixel short of column 1's start at 63, and y 34 one short of row 1's
            ' start at 35; the test expects no shape's HitTest to hold either point.
            ClickAt(form, 62, 23)
            ClickAt(form, 51, 34)
            AssertEveryCell(form, 0)
            AssertRows(form, AllZero)
        End Using
    End Sub
End Class
