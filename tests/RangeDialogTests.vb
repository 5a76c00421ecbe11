' Drives the default Form1 and Form2 the way the program joins them: the factors are typed into
' Form1, a radio button chooses the factor, and ticking CheckBox1 opens Form2.
Public Class RangeDialogTests

    ' Form2.vb's own example.
    Private Const Example As String = "10 0.5 2 1 1 1 100"
    ' Factors in TextBox1 to TextBox7 whose products are exact and which all differ.
    Private Const Factors As String = "10 0.5 2 0.25 0.125 0.75 100"

    Private Shared Function OpenRangeDialog(ByVal factorValues As String, ByVal radio As Integer) As WindowsApplication1.Form1
        ' Assigning Nothing to a default form instance disposes it, so the next access builds a
        ' fresh form and no text, list row or locked input carries over from an earlier test.
        Global.WindowsApplication1.My.Forms.Form2 = Nothing
        Global.WindowsApplication1.My.Forms.Form1 = Nothing
        ' Reading the default instance here creates the new Form1 that the test will fill in.
        Dim main As WindowsApplication1.Form1 = Global.WindowsApplication1.My.Forms.Form1
        Dim values() As String = factorValues.Split(" "c)
        For i As Integer = 1 To 7
            ' The seven values go into TextBox1 to TextBox7 in order, so the first value lands in
            ' TextBox1.
            main.Controls("TextBox" & i).Text = values(i - 1)
        Next
        CType(main.Controls("RadioButton" & radio), RadioButton).Checked = True
        ' Ticking the box runs Form1's CheckedChanged handler, which shows the default Form2.
        main.CheckBox1.Checked = True
        Return main
    End Function

    Private Shared Function RangeDialog() As WindowsApplication1.Form2
        ' Tests reach the same default instance that Form1 showed, not a new dialog.
        Return Global.WindowsApplication1.My.Forms.Form2
    End Function

    ''' <summary>
    ''' The three boxes hold the start, end and step, and the click runs Form2's OK handler at once.
    ''' </summary>
    Private Shared Sub PressOk(ByVal from As String, ByVal [to] As String, ByVal decrease As String)
        RangeDialog.TextBox1.Text = from
        RangeDialog.TextBox2.Text = [to]
        RangeDialog.TextBox3.Text = decrease
        RangeDialog.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Checks every factor box, every radio button and CheckBox1 together, because the dialog is
    ''' expected to lock and unlock them as a group.
    ''' </summary>
    Private Shared Sub AssertInputsEnabled(ByVal main As WindowsApplication1.Form1, ByVal enabled As Boolean)
        For i As Integer = 1 To 7
            Assert.Equal(enabled, main.Controls("TextBox" & i).Enabled)
            Assert.Equal(enabled, main.Controls("RadioButton" & i).Enabled)
        Next
        Assert.Equal(enabled, main.CheckBox1.Enabled)
    End Sub

    <Theory>
    <InlineData(1, "100", "1", "1", "Length of civilization")>
    <InlineData(2, "0.5", "0.1", "0.1", "fraction of those stars that have planets")>
    <InlineData(3, "2", "1", "0.1", "average number of planets that can support life per star that has planets")>
    <InlineData(4, "0.25", "0.1", "0.1", "fraction of the above that develop life ")>
    <InlineData(5, "0.125", "0.001", "0.001", "fraction of the above that develop intelligent life ")>
    <InlineData(6, "0.75", "0.001", "0.001", "fraction of civilizations that develop technology ")>
    <InlineData(7, "10", "1", "1", "average rate of star formation per year in our galaxy ")>
    Public Sub CheckingCheckBox1OpensTheRangeDialogForTheChosenFactorAndLocksTheInputs(ByVal radio As Integer, ByVal from As String, ByVal [to] As String, ByVal decrease As String, ByVal factor As String)
        Dim main As WindowsApplication1.Form1 = OpenRangeDialog(Factors, radio)

        Assert.True(RangeDialog.Visible)
        ' Each factor is expected to prefill its own start, end and step, so a wrong
        ' radio-to-factor pairing fails here.
        Assert.Equal({from, [to], decrease}, {RangeDialog.TextBox1.Text, RangeDialog.TextBox2.Text, RangeDialog.TextBox3.Text})
        Assert.Equal(factor, RangeDialog.Label4.Text)
        AssertInputsEnabled(main, False)
    End Sub

    <Fact>
    Public Sub OkListsOneRowPerStepWritesTheStartBackAndCloses()
        Dim main As WindowsApplication1.Form1 = OpenRangeDialog(Example, 1)
        Dim range As WindowsApplication1.Form2 = RangeDialog()

        ' Going from 10 down to 1 in steps of 1 gives 10 rows. With Example the product of the
        ' other six factors is 10, so the row for 10 reads 100 and the row for 1 reads 10.
        PressOk("10", "1", "1")

        Assert.Equal(10, main.ListBox1.Items.Count)
        Assert.Equal("10 year civiliztion= 100 civilization in our galaxy", main.ListBox1.Items(0))
        Assert.Equal("1 year civiliztion= 10 civilization in our galaxy", main.ListBox1.Items(9))
        ' Radio 1 sweeps the value in TextBox7, and after the sweep the start value 10 is expected
        ' back in that box.
        Assert.Equal("10", main.TextBox7.Text)
        AssertInputsEnabled(main, True)
        Assert.True(range.IsDisposed)
    End Sub

    ' From 1 to 1: one row, in which only the chosen factor is replaced by 1.
    <Theory>
    <InlineData(2, 2, "1 Fraction of planets= 46.875 civilization in our galaxy")>
    <InlineData(3, 3, "1 Avg Planets support life= 11.71875 civilization in our galaxy")>
    <InlineData(4, 4, "1 Fraction of develop life= 93.75 civilization in our galaxy")>
    <InlineData(5, 5, "1 Frac of plnts with itlgt life= 187.5 civilization in our galaxy")>
    <InlineData(6, 6, "1 Fraction civilitn with tech= 31.25 civilization in our galaxy")>
    <InlineData(7, 1, "1 star/year= 2.34375 civilization in our galaxy")>
    Public Sub OkSweepsTheChosenFactorAndWritesItsOwnBox(ByVal radio As Integer, ByVal box As Integer, ByVal row As String)
        Dim main As WindowsApplication1.Form1 = OpenRangeDialog(Factors, radio)

        ' With Factors the product of all seven values is 23.4375. Setting the chosen value to 1
        ' divides that product by it: for radio 2, 23.4375 / 0.5 gives 46.875.
        PressOk("1", "1", "1")

        Assert.Equal(New Object() {row}, main.ListBox1.Items.Cast(Of Object)().ToArray())
        ' Radio 7 pairs with TextBox1, radio 1 with TextBox7, and radios 2 to 6 with the box of
        ' the same number.
        Assert.Equal("1", main.Controls("TextBox" & box).Text)
    End Sub

    <Theory>
    <InlineData(1, "1", "10", "1")>
    <InlineData(7, "10", "-5", "1")>
    <InlineData(2, "2", "0.1", "0.1")>
    <InlineData(4, "2", "0.1", "0.1")>
    <InlineData(5, "2", "0.1", "0.1")>
    <InlineData(6, "2", "0.1", "0.1")>
    <InlineData(3, "6", "1", "0.1")>
    <InlineData(1, "10", "1", "0")>
    Public Sub OkRejectsARangeThatBreaksTheRules(ByVal radio As Integer, ByVal from As String, ByVal [to] As String, ByVal decrease As String)
        Dim main As WindowsApplication1.Form1 = OpenRangeDialog(Factors, radio)
        ' This seeded row checks that a rejected range still empties the list.
        main.ListBox1.Items.Add("an earlier row")

        ' The cases are a start below its end, a negative end, a start of 2 for factors 2, 4, 5
        ' and 6, a start of 6 for factor 3, and a step of zero.
        PressOk(from, [to], decrease)

        Assert.Equal("error", main.TextBox8.Text)
        Assert.Empty(main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub OkWithAValueThatIsNotANumberKeepsTheDialogOpenUntilItIsClosed()
        Dim main As WindowsApplication1.Form1 = OpenRangeDialog(Factors, 1)
        Dim range As WindowsApplication1.Form2 = RangeDialog()

        ' An empty start is not a number, so Form2 is expected to report an error without closing.
        PressOk("", "1", "1")

        Assert.Equal("error", main.TextBox8.Text)
        Assert.True(range.Visible)
        AssertInputsEnabled(main, False)

        ' Closing the dialog by hand is expected to unlock Form1's inputs even though OK never
        ' succeeded.
        range.Close()

        AssertInputsEnabled(main, True)
    End Sub
End Class
