''' <summary>
''' Runs a multiplication quiz. On load and on each Button2 click, rndnumber picks two integers in a
''' range set by which Form1 radio button is checked, and Button1 grades the typed answer against
''' their product. n1 and n2 carry the question between the two steps, so a check always grades the
''' latest question.
''' </summary>
Public Class Form2
    Dim n1 As Integer
    Dim n2 As Integer
    Dim r1 As Integer
    Dim r2 As Integer
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call rndnumber()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call rndnumber()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        r1 = n1 * n2
        Try
            ' Implicit conversion to Integer throws on empty or non-numeric text, and the Catch
            ' shows a prompt instead of grading.
            r2 = Me.TextBox2.Text

            If r1 = r2 Then
                Me.TextBox3.Text = "congratulation , True Result"
            Else : Me.TextBox3.Text = "Sorry ,Wronge Result the True Resulte " & r1 & " "
            End If
        Catch ex As Exception
            MsgBox("Enter the answer")
        End Try

    End Sub
    Sub rndnumber()
        Me.Button1.Select()
        Me.TextBox3.Text = "Plase Enter the Result"
        If Form1.RadioButton1.Checked = True Then
            Randomize()
            ' Rnd is in [0,1), so this lies in [1,11), and the conversion rounds (10.6 becomes
            ' 11), giving 1 to 11. Later levels give 15 to 25 and 100 to 110.
            n1 = 1 + 10 * Rnd()
            n2 = 1 + 10 * Rnd()
            Me.TextBox1.Text = "The Result of multiplication " & n1 & " by " & n2 & " = "
            Me.TextBox2.Text = ""
        End If
        If Form1.RadioButton2.Checked = True Then
            Randomize()
            n1 = 15 + 10 * Rnd()
            n2 = 15 + 10 * Rnd()
            Me.TextBox1.Text = "The Result of multiplication " & n1 & " by " & n2 & " = "
            Me.TextBox2.Text = ""
        End If
        If Form1.RadioButton3.Checked = True Then
            Randomize()
            n1 = 100 + 10 * Rnd()
            n2 = 100 + 10 * Rnd()
            Me.TextBox1.Text = "The Result of multiplication " & n1 & " by " & n2 & " = "
            Me.TextBox2.Text = ""
        End If
    End Sub
End Class
