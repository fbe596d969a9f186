Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' xUnit builds a new instance of this class for each test and calls Dispose after it, so every
''' test closes all the forms it opened.
''' </summary>
Public Class ExaminerTests
    Implements IDisposable

    ''' <summary>
    ''' These are the same default instances the program uses, so Form2 reads the level from the
    ''' Form1 that the tests click and check.
    ''' </summary>
    Private ReadOnly forms As Global.WindowsApplication1.My.MyProject.MyForms = Global.WindowsApplication1.My.MyProject.Forms

    ' Opens the level chooser as the program does and presses its Start, which shows Form2.
    Private Function StartExam() As Form2
        forms.Form1.Show()
        forms.Form1.Button1.PerformClick()
        Return forms.Form2
    End Function

    ''' <summary>
    ''' Reads both factors from the question text: "The Result of multiplication 3 by 7 = " gives
    ''' {3, 7}. If the text does not match, the failure message shows that text.
    ''' </summary>
    Private Shared Function Factors(ByVal exam As Form2) As Integer()
        Dim question As Match = Regex.Match(exam.TextBox1.Text, "^The Result of multiplication (\d+) by (\d+) = $")
        Assert.True(question.Success, exam.TextBox1.Text)
        Return {CInt(question.Groups(1).Value), CInt(question.Groups(2).Value)}
    End Function

    ''' <summary>
    ''' Each of the twenty rounds types an answer and presses Button2 for a new question. It then
    ''' checks that the answer box is cleared, the prompt is back, and both factors lie in
    ''' low..high. Twenty rounds make a factor outside the range likely to show up.
    ''' </summary>
    Private Shared Sub AssertNewValuesBetween(ByVal exam As Form2, ByVal low As Integer, ByVal high As Integer)
        For question As Integer = 1 To 20
            exam.TextBox2.Text = "1"
            exam.Button2.PerformClick()
            Assert.Equal("", exam.TextBox2.Text)
            Assert.Equal("Plase Enter the Result", exam.TextBox3.Text)
            Assert.All(Factors(exam), Sub(factor) Assert.InRange(factor, low, high))
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheExamWhoseQuestionsTakeTheirFactorsFromTheChosenLevel()
        Dim exam As Form2 = StartExam()
        Assert.True(forms.Form1.RadioButton1.Checked)
        Assert.True(exam.Visible)
        Assert.All(Factors(exam), Sub(factor) Assert.InRange(factor, 1, 11))
        AssertNewValuesBetween(exam, 1, 11)
        ' The level is read when each new question is drawn, not only at Start. So switching the
        ' radio button while the exam is open changes the ranges of the following questions.
        forms.Form1.RadioButton2.Checked = True
        AssertNewValuesBetween(exam, 15, 25)
        forms.Form1.RadioButton3.Checked = True
        AssertNewValuesBetween(exam, 100, 110)
    End Sub

    <Fact>
    Public Sub SubmitTellsWhetherTheAnswerIsTheProduct()
        Dim exam As Form2 = StartExam()
        ' With factors 3 and 7 the product is 21. Answering 22 must give the sorry text, ending in
        ' 21 and a space.
        Dim product As Integer = Factors(exam)(0) * Factors(exam)(1)
        exam.TextBox2.Text = CStr(product)
        exam.Button1.PerformClick()
        Assert.Equal("congratulation , True Result", exam.TextBox3.Text)
        exam.TextBox2.Text = CStr(product + 1)
        exam.Button1.PerformClick()
        Assert.Equal("Sorry ,Wronge Result the True Resulte " & product & " ", exam.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyAnswerAsksForTheAnswerInAMessageBox()
        Dim exam As Form2 = StartExam()
        Dim shown As New List(Of String)
        ' The message box blocks PerformClick inside its own modal loop, and that loop still
        ' delivers this timer's ticks.
        Using closer As New Timer() With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ' Any open form other than the two known ones is taken to be the box. Its
                    ' private string fields are collected so the message text can be checked.
                    ' Closing the box lets the click return.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Except({forms.Form1, exam}).ToList()
                        For Each field As FieldInfo In box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                            If field.FieldType Is GetType(String) Then shown.Add(CStr(field.GetValue(box)))
                        Next
                        box.Close()
                    Next
                End Sub
            closer.Start()
            exam.TextBox2.Text = ""
            exam.Button1.PerformClick()
        End Using
        Assert.Contains("Enter the answer", shown)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because closing a form removes it from OpenForms during the
        ' loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
