''' <summary>
''' Sweeps one factor of a seven-factor product across a range and lists the results on Form1. On
''' load it locks Form1's seven text boxes, its radio buttons and CheckBox1. It then fills the
''' start, end and step boxes and Label4 for whichever factor is selected. Button1 reads all seven
''' factors from Form1 and counts the chosen one down from start to end, adding one ListBox1 row per
''' step. Closing the dialog runs FormClosed, which unlocks Form1 again.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a1, a2, a3, a4, a5, a6, a7 As Double
        Dim b1, b2, b3 As Double

        ProgressBar1.Visible = True
        ProgressBar1.Value = 0

        ' Any failed text-to-Double conversion or other runtime error jumps to label 100. Rows
        ' already added stay in ListBox1.
        On Error GoTo 100 'in case the calculation error,,

        ' Earlier results are cleared first, so a rejected range leaves the list empty.
        Form1.ListBox1.Items.Clear()
        Form1.ListBox1.HorizontalScrollbar = True 'the Horizontal scroll bar will apear

        ' The factors are read from Form1 before any loop. RadioButton n does not always drive
        ' TextBox n: RadioButton1 drives TextBox7 and RadioButton7 drives TextBox1.
        a7 = Form1.TextBox7.Text 'The Length of civilization
        a6 = Form1.TextBox2.Text 'The fraction of those stars that have planets
        a5 = Form1.TextBox3.Text 'The average number of planets that can support life per star that has planets
        a4 = Form1.TextBox4.Text 'The fraction of the above that develop life
        a3 = Form1.TextBox5.Text 'The fraction of the above that develop intelligent life
        a2 = Form1.TextBox6.Text 'The fraction of civilizations that develop technology
        a1 = Form1.TextBox1.Text 'The average rate of star formation per year in our galaxy

        Dim Message As String        ' the string message
        Dim Result As Double         ' the result of N

        b1 = TextBox1.Text 'start value
        b2 = TextBox2.Text 'end value
        b3 = TextBox3.Text 'decrease by

        If Form1.RadioButton1.Checked = True Then
            ' A negative value or a decrease that is not above zero is rejected, as is b2 > b1,
            ' because the loop only counts down.
            If b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                ' The start value is written back to Form1. The loop variable then overwrites the
                ' a7 read above, so only the swept factor changes between rows.
                Form1.TextBox7.Text = b1
                ' Counts down by b3 and includes b2 when it is reached exactly. Start 10, end 1,
                ' step 1 gives ten rows, 10 down to 1; a start equal to the end gives one row.
                For a7 = b1 To b2 Step -b3

                    ' Example: with a1=10, a6=0.5, a5=2, a4=1, a3=0.01, a2=0.01 and a7=10, Result
                    ' = 10*0.5*2*1*0.01*0.01*10 = 0.01.
                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a7 & " year civiliztion= " & Result & Message)

                Next a7
            End If
        ElseIf Form1.RadioButton2.Checked = True Then

            ' Fractions cap the start at 1, and since the end may not exceed the start, the end is
            ' capped too.
            If b1 > 1 Or b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox2.Text = b1
                For a6 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a6 & " Fraction of planets= " & Result & Message)

                Next a6
            End If

        ElseIf Form1.RadioButton3.Checked = True Then
            ' This factor allows a start of up to 5.
            If b1 > 5 Or b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox3.Text = b1
                For a5 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a5 & " Avg Planets support life= " & Result & Message)

                Next a5
            End If

        ElseIf Form1.RadioButton4.Checked = True Then
            If b1 > 1 Or b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox4.Text = b1
                For a4 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a4 & " Fraction of develop life= " & Result & Message)

                Next a4
            End If

        ElseIf Form1.RadioButton5.Checked = True Then
            If b1 > 1 Or b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox5.Text = b1
                For a3 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a3 & " Frac of plnts with itlgt life= " & Result & Message)

                Next a3
            End If

        ElseIf Form1.RadioButton6.Checked = True Then
            If b1 > 1 Or b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox6.Text = b1
                For a2 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a2 & " Fraction civilitn with tech= " & Result & Message)

                Next a2
            End If

        ElseIf Form1.RadioButton7.Checked = True Then

            ' Like the length branch, the star-formation rate has no upper bound.
            If b1 < 0 Or b2 < 0 Or b3 <= 0 Or b2 > b1 Then
                Form1.TextBox8.Text = "error"
            Else
                Form1.TextBox1.Text = b1
                For a1 = b1 To b2 Step -b3

                    Result = a1 * a6 * a5 * a4 * a3 * a2 * a7
                    Message = " civilization in our galaxy"

                    Form1.ListBox1.Items.Add(a1 & " star/year= " & Result & Message)

                Next a1
            End If
        End If
        ' Also reached after a validation failure, so a rejected range shows error and still
        ' closes the dialog. If no radio button is checked, no rows are added and the dialog
        ' simply closes.
        ProgressBar1.Value = 100
        Me.Close()
        Exit Sub

100:
        ' Only the runtime-error path ends here. The progress bar stays visible at 0 and the
        ' dialog stays open for another try.
        Form1.TextBox8.Text = "error"
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer

        ProgressBar1.Visible = False

        I = 1
        While I <= 7 'deselect the radiobutton 7 rb1 to rb7
            ' The main window's inputs stay locked while this dialog is open; closing it
            ' enables them again.
            Form1.Controls("TextBox" & I).Enabled = False
            ' Controls finds Form1's direct children by name without regard to case, so
            ' Radiobutton matches RadioButton1 to RadioButton7. A name not found returns Nothing,
            ' and setting Enabled on it raises an error.
            Form1.Controls("Radiobutton" & I).Enabled = False
            I += 1
        End While
        Form1.CheckBox1.Enabled = False

        ' The start comes from the selected factor's current value on Form1. The end and step are
        ' defaults sized to that factor, such as 0.001 for the two smallest fractions.
        If Form1.RadioButton1.Checked = True Then
            TextBox1.Text = Form1.TextBox7.Text
            TextBox2.Text = "1"
            TextBox3.Text = "1"
        ElseIf Form1.RadioButton2.Checked = True Then
            TextBox1.Text = Form1.TextBox2.Text
            TextBox2.Text = "0.1"
            TextBox3.Text = "0.1"
        ElseIf Form1.RadioButton3.Checked = True Then
            TextBox1.Text = Form1.TextBox3.Text
            TextBox2.Text = "1"
            TextBox3.Text = "0.1"
        ElseIf Form1.RadioButton4.Checked = True Then
            TextBox1.Text = Form1.TextBox4.Text
            TextBox2.Text = "0.1"
            TextBox3.Text = "0.1"
        ElseIf Form1.RadioButton5.Checked = True Then
            TextBox1.Text = Form1.TextBox5.Text
            TextBox2.Text = "0.001"
            TextBox3.Text = "0.001"
        ElseIf Form1.RadioButton6.Checked = True Then
            TextBox1.Text = Form1.TextBox6.Text
            TextBox2.Text = "0.001"
            TextBox3.Text = "0.001"
        ElseIf Form1.RadioButton7.Checked = True Then
            TextBox1.Text = Form1.TextBox1.Text
            TextBox2.Text = "1"
            TextBox3.Text = "1"
        End If

        If Form1.RadioButton1.Checked = True Then 'depend on the selected radio button
            Label4.Text = "Length of civilization"
        ElseIf Form1.RadioButton2.Checked = True Then
            Label4.Text = "fraction of those stars that have planets"
        ElseIf Form1.RadioButton3.Checked = True Then
            Label4.Text = "average number of planets that can support life per star that has planets"
        ElseIf Form1.RadioButton4.Checked = True Then
            Label4.Text = "fraction of the above that develop life "
        ElseIf Form1.RadioButton5.Checked = True Then
            Label4.Text = "fraction of the above that develop intelligent life "
        ElseIf Form1.RadioButton6.Checked = True Then
            Label4.Text = "fraction of civilizations that develop technology "
        ElseIf Form1.RadioButton7.Checked = True Then
            Label4.Text = "average rate of star formation per year in our galaxy "
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close of the dialog, including Me.Close after a run, and undoes the locking
    ''' done in Form2_Load.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim Int As Integer
        Int = 1

        While Int <= 7
            Form1.Controls("TextBox" & Int).Enabled = True
            Form1.Controls("Radiobutton" & Int).Enabled = True
            Int += 1
        End While
        Form1.CheckBox1.Enabled = True
    End Sub
End Class
