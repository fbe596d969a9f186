''' <summary>
''' Shows a flag image for the name typed into TextBox1. Clicking Button1 compares that text against
''' a fixed set of Arabic country names and loads the matching PNG from c:\images into PictureBox1.
''' Any other text loads a fallback image instead. Form1_Load only sets the window caption, and the
''' two handlers share no state besides the controls.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The whole text is compared against each label with no trimming, so a leading or trailing
        ' space or a variant spelling lands in Case Else.
        Select Case TextBox1.Text
            Case "أستراليا"
                ' PictureBox.Load reads the file from this fixed path and replaces the current
                ' image. If the file cannot be read it throws, and nothing in this handler catches
                ' it.
                PictureBox1.Load("c:\images\australia.png")
            Case "البرازيل"
                PictureBox1.Load("c:\images\brazil.png")
            Case "الصين"
                PictureBox1.Load("c:\images\china.png")
            Case "المجر"
                PictureBox1.Load("c:\images\hungary.png")
            Case "الهند"
                PictureBox1.Load("c:\images\india.png")
            Case "أيرلندا"
                PictureBox1.Load("c:\images\ireland.png")
            Case "أيسلندا"
                PictureBox1.Load("c:\images\islanda.png")
            Case "أيطاليا"
                PictureBox1.Load("c:\images\italy.png")
            Case "اليابان"
                PictureBox1.Load("c:\images\japan.png")
            Case "كوريا الجنوبية"
                PictureBox1.Load("c:\images\korea south.png")
            Case "الكويت"
                PictureBox1.Load("c:\images\kuiet.png")
            Case "ليبريا"
                PictureBox1.Load("c:\images\liberia.png")
            Case "روسيا"
                PictureBox1.Load("c:\images\russia.png")
            Case "أفريقيا الجنوبية"
                PictureBox1.Load("c:\images\southafrica.png")
            Case "أسبانيا"
                PictureBox1.Load("c:\images\spain.png")
            Case "أمريكا"
                PictureBox1.Load("c:\images\united_states.png")
            Case "قطر"
                PictureBox1.Load("c:\images\Qatar.png")
            Case "العراق"
                PictureBox1.Load("c:\images\Iraq.png")
            Case "مصر"
                PictureBox1.Load("c:\images\Egypt.png")
            Case "اليمن"
                PictureBox1.Load("c:\images\Yemen.png")
            Case "ليبيا"
                PictureBox1.Load("c:\images\Lebea.png")
            Case "عمان"
                PictureBox1.Load("c:\images\aman.png")
            Case "سوريا"
                PictureBox1.Load("c:\images\Syria.png")
            Case "فلسطين"
                PictureBox1.Load("c:\images\Flesten.png")
            Case "الجزائر"
                PictureBox1.Load("c:\images\jazaear.png")
            Case "الامارات"
                PictureBox1.Load("c:\images\elmarat.png")
            ' Empty text also lands here, so the fallback image shows whenever no label matches
            ' exactly.
            Case Else
                PictureBox1.Load("c:\images\wrong.png")
        End Select
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Flags"

    End Sub
End Class
