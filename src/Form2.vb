''' <summary>
''' Runs a timed-less geography quiz in one of three kinds, chosen by datas(0): name the capital of
''' a country, name the country of a capital, or name the country of a flag. Load applies the colour
''' theme, maps the kind to category and builds dic, the pool of candidate entries, from
''' Form1.pays_infos. Button2 starts the run and calls interroge, which draws and removes a random
''' entry and sets pays and capitale as the expected answers. An answer sent by Enter or Button1
''' goes to verif, which scores it, updates the status bar and calls interroge again until the
''' requested count is reached.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Element 0 must be a key of dic_category; element 1 is either "tous" or the value compared
    ''' with the fourth element of each pays_infos entry.
    ''' </summary>
    Private datas() As String
    ''' <summary>
    ''' Set to 1, 2 or 3 in Load: capital quiz, country-from-capital quiz, flag quiz.
    ''' </summary>
    Private category As Integer = 0
    ''' <summary>
    ''' pays and capitale hold the current question's expected answers; interroge overwrites them
    ''' before the first answer can be checked.
    ''' </summary>
    Private pays As String = "France"
    Private capitale As String = "Paris"
    ''' <summary>
    ''' Questions asked so far; Button2 resets it to 0 before the first draw.
    ''' </summary>
    Private nombre As Integer = 197
    Private score As Integer
    Private dic_category As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Pool of entries not yet asked; each drawn key is removed, so no country repeats within a
    ''' run.
    ''' </summary>
    Private dic As Dictionary(Of String, String())
    Private Rando = New Random
    Sub New(ByRef pfrm() As String)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        datas = pfrm

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.mode = "sombre" Then
            Me.BackColor = Color.FromArgb(44, 46, 51)
            StatusStrip1.BackColor = Color.FromArgb(33, 33, 33)
            With Button1
                .ForeColor = Color.White
                .BackColor = Color.FromArgb(33, 33, 33)
            End With
            With Button2
                .ForeColor = Color.White
                .BackColor = Color.FromArgb(33, 33, 33)
            End With
            Label1.ForeColor = Color.White
            Label2.ForeColor = Color.White
            Label3.ForeColor = Color.White
            Label4.ForeColor = Color.White
            ToolStripStatusLabel1.ForeColor = Color.White
            ToolStripStatusLabel2.ForeColor = Color.White
        End If
        Me.Text = "Entrainement sur les " & datas(0)
        dic_category.Add("capitales", 1)
        dic_category.Add("pays", 2)
        dic_category.Add("drapeaux", 3)
        dic = MakeDic(datas(1))
        ' Capping the question count at the pool size keeps interroge from drawing more questions
        ' than there are entries.
        NumericUpDown1.Maximum = dic.Count
        Label1.Visible = False
        Label2.Visible = False
        ' Throws KeyNotFoundException if datas(0) is not one of the three keys added above.
        category = dic_category(datas(0))
        Label3.Text = "Sur combien de " & datas(0) & " voulez-vous etre interrogé ?"
        TextBox1.Visible = False
        Button1.Visible = False
        StatusStrip1.Visible = False
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter submits like Button1; Escape asks for confirmation before closing.
        If Asc(e.KeyChar) = Keys.Enter Then
            If category = 1 Then
                verif(TextBox1.Text, capitale)
            ElseIf category = 2 Then
                verif(TextBox1.Text, pays)
            ElseIf category = 3 Then
                verif(TextBox1.Text, pays)
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape Then
            If MsgBox("Voulez-vous vraiment arrêter l'entrainement ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If category = 1 Then
            verif(TextBox1.Text, capitale)
        ElseIf category = 2 Then
            verif(TextBox1.Text, pays)
        ElseIf category = 3 Then
            verif(TextBox1.Text, pays)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label3.Visible = False
        Label4.Visible = False
        NumericUpDown1.Visible = False
        Button2.Visible = False
        Label1.Visible = True
        Label2.Visible = True
        TextBox1.Visible = True
        Button1.Visible = True
        nombre = 0
        score = 0
        ' One step per question; verif advances the bar once per answer.
        ToolStripProgressBar1.Maximum = NumericUpDown1.Value
        StatusStrip1.Visible = True
        interroge()
    End Sub

    Sub interroge()
        If category = 1 Then
            ' With 5 requested, the fifth answer leaves nombre at 5, so the next call shows the
            ' score and closes the form.
            If nombre < NumericUpDown1.Value Then
                ' Keys and Values are read at the same index with no change in between, so pays
                ' and capitale come from the same entry.
                Dim ran_obj = Rando.Next(dic.Count)
                pays = dic.Keys.ElementAt(ran_obj)
                capitale = dic.Values.ElementAt(ran_obj)(0)
                Label1.Text = "Quel est la capitale de " & pays & " ?"
                nombre += 1
                ' Removed only after both values are read, so the next draw sees only remaining
                ' entries.
                dic.Remove(dic.Keys.ElementAt(ran_obj))
            Else
                MsgBox("Vous avez fini l'entrainement." & vbCrLf & "Vous avez eu " & score.ToString & "/" & nombre.ToString & ".", MsgBoxStyle.Information, "Entrainement terminé !")
                Me.Close()
            End If
        ElseIf category = 2 Then
            If nombre < NumericUpDown1.Value Then
                Dim ran_obj = Rando.Next(dic.Count)
                pays = dic.Keys.ElementAt(ran_obj)
                capitale = dic.Values.ElementAt(ran_obj)(0)
                Label1.Text = "Quel est le pays de " & capitale & " ?"
                nombre += 1
                dic.Remove(dic.Keys.ElementAt(ran_obj))
            Else
                MsgBox("Vous avez fini l'entrainement." & vbCrLf & "Vous avez eu " & score.ToString & "/" & nombre.ToString & ".", MsgBoxStyle.Information, "Entrainement terminé !")
                Me.Close()
            End If
        ElseIf category = 3 Then
            If nombre < NumericUpDown1.Value Then
                Dim ran_obj = Rando.Next(dic.Count)
                pays = dic.Keys.ElementAt(ran_obj)
                ' The flag image is looked up by the country key.
                PictureBox1.Image = Form1.ImageList2.Images.Item(pays)
                Label1.Text = "De quel pays est ce drapeau ?"
                nombre += 1
                dic.Remove(dic.Keys.ElementAt(ran_obj))
            Else
                MsgBox("Vous avez fini l'entrainement." & vbCrLf & "Vous avez eu " & score.ToString & "/" & nombre.ToString & ".", MsgBoxStyle.Information, "Entrainement terminé !")
                Me.Close()
            End If
        End If
    End Sub

    Sub verif(nom As String, reponse As String)
        Dim reponse2 As String
        ' A synonym gives a second accepted spelling; without one, reponse2 stays Nothing and only
        ' reponse can match.
        If Form1.synonymes.ContainsKey(reponse) = True Then
            reponse2 = Form1.synonymes(reponse)
        Else
            reponse2 = Nothing
        End If
        If Compare(nom, reponse) Or Compare(nom, reponse2) Then
            ToolStripStatusLabel1.Text = "Bravo, bonne réponse."
            score += 1
        Else
            If category = 2 Then
                ToolStripStatusLabel1.Text = "Le bonne réponse était " & reponse
            Else
                ToolStripStatusLabel1.Text = "Le bonne réponse était " & reponse
            End If
        End If
        ToolStripStatusLabel2.Text = "Score : " & score.ToString & "/" & nombre.ToString
        ' Raised once per answer, right or wrong.
        ToolStripProgressBar1.Value += 1
        TextBox1.Text = ""
        ' Moving on to the next question happens here, so a wrong answer is not asked again.
        interroge()
    End Sub

    Public Function MakeDic(cat As String)
        If cat = "tous" Then
            ' A copy is returned so the removals in interroge leave Form1.pays_infos untouched.
            Return New Dictionary(Of String, String())(Form1.pays_infos)
        Else
            Dim dic As New Dictionary(Of String, String())
            ' Walks indexes 0 to 196 and keeps entries whose fourth element equals cat, building a
            ' separate dictionary for the same reason as the copy above.
            For i As Integer = 0 To 196
                If Form1.pays_infos.Values.ElementAt(i)(3) = cat Then
                    dic.Add(Form1.pays_infos.Keys.ElementAt(i), Form1.pays_infos.Values.ElementAt(i))
                End If
            Next
            Return dic
        End If
    End Function

    ''' <summary>
    ''' Equal when only case, accents, spaces or punctuation differ under the current culture, e.g.
    ''' "etats unis" matches "États-Unis". Both are folded to lower case first, since Mono's
    ''' collation otherwise tells case apart right after a symbol that differs. Nothing never matches.
    ''' </summary>
    Public Function Compare(str1 As String, str2 As String)
        Return (String.Compare(str1.ToLower(), str2?.ToLower(), System.Globalization.CultureInfo.CurrentCulture,
                      System.Globalization.CompareOptions.IgnoreCase Or
                      System.Globalization.CompareOptions.IgnoreNonSpace Or
                      System.Globalization.CompareOptions.IgnoreSymbols) = 0)
    End Function

End Class
