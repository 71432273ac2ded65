''' <summary>
''' Averages grades the user types in and shows each button's own picture while its input runs. Each
''' of the four button handlers asks for a subject and a grade in turn, adds the grade to a running
''' sum, and divides by the count at the end. They differ only in how the continue question is
''' worded and tested: Button1 and Button2 ask after each entry, and Button3 and Button4 ask before
''' the first one. Every handler shows PictureBox2 to PictureBox5 in button order while it runs,
''' then hides it and shows PictureBox1 again, which is the only picture visible after load.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False

        Dim materia, risposta As String
        Dim voto, SommaVoti, media As Decimal
        Dim i As Integer
        ' The question is asked after each entry, so the body always runs at least once and i is
        ' at least 1, which is why the division after the loop has no guard. The loop stops when
        ' the answer is "no" in any case.
        Do
            materia = InputBox("inserisci materia")
            'passaggio da stringa a numero
            Do
            Loop Until Decimal.TryParse(InputBox("inserisci voto"), voto)
            SommaVoti = SommaVoti + voto
            i = i + 1
            risposta = InputBox("Vuoi continuare ? SI/NO")
        Loop While LCase(risposta) <> "no"
        ' For example, grades 6 and 8 give SommaVoti 14 and i 2, so media is 7.
        media = SommaVoti / i
        MsgBox(" La Media è…." & media)
        PictureBox2.Visible = False
        PictureBox1.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        PictureBox4.Visible = False
        PictureBox5.Visible = False

        Dim materia, risposta As String
        Dim voto, SommaVoti, media As Decimal
        Dim i As Integer
        Do
            materia = InputBox("inserisci materia")
            'passaggio da stringa a numero
            Do
            Loop Until Decimal.TryParse(InputBox("inserisci voto"), voto)
            SommaVoti = SommaVoti + voto
            i = i + 1
            risposta = InputBox("Elenco finito - SI/NO")
        Loop Until LCase(risposta) <> "no"
        media = SommaVoti / i
        MsgBox(" La Media è…." & media)
        PictureBox3.Visible = False
        PictureBox1.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = True
        PictureBox5.Visible = False

        Dim materia, risposta As String
        Dim voto, SommaVoti, media As Decimal
        Dim i As Integer = 0
        ' The question comes before the first entry, so answering "no" here leaves i at 0.
        risposta = InputBox("Vuoi continuare ? SI/NO")
        While LCase(risposta) <> "no"
            materia = InputBox("inserisci materia")
            'passaggio da stringa a numero
            Do
            Loop Until Decimal.TryParse(InputBox("inserisci voto"), voto)
            SommaVoti = SommaVoti + voto
            i = i + 1
            risposta = InputBox("Vuoi continuare ? SI/NO")
        End While
        ' When no grade was entered, i is 0 and this check skips the division.
        If (i > 0) Then
            media = SommaVoti / i
            MsgBox(" La Media è…." & media)
        Else
            MsgBox("non ci sono dati sufficienti per calcolare al media")
        End If
        PictureBox4.Visible = False
        PictureBox1.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = True

        Dim materia, risposta As String
        Dim voto, SommaVoti, media As Decimal
        Dim i As Integer = 0
        risposta = InputBox("Elenco finito -  SI/NO")
        ' The body runs only while the answer is "no" in any case, that is, while the list is not
        ' finished.
        While LCase(risposta) = "no"
            materia = InputBox("inserisci materia")
            'passaggio da stringa a numero
            Do
            Loop Until Decimal.TryParse(InputBox("inserisci voto"), voto)
            SommaVoti = SommaVoti + voto
            i = i + 1
            risposta = InputBox("ELenco finito - SI/NO")
        End While
        If (i > 0) Then
            media = SommaVoti / i
            MsgBox(" La Media è…." & media)
        Else
            MsgBox("non ci sono dati sufficienti per calcolare al media")
        End If

        ' Hiding this button's picture and showing PictureBox1 restores the state set in
        ' Form1_Load.
        PictureBox5.Visible = False
        PictureBox1.Visible = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False

    End Sub
End Class
