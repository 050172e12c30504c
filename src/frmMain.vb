''' <summary>
''' Runs a word-scramble guessing game over the fruit names read from Form2's labels. Loading fills
''' the word list and asks the first word. Each non-empty guess either raises the score or reveals
''' the answer, then NextWord picks and scrambles a new word. The current word and the score live in
''' fields and carry across rounds.
''' </summary>
Public Class frmMain

    Private words As New List(Of String)
    Private word As String
    Private score As Integer
    Private rnd As New Random

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The words are the fruit names under Form2's pictures, so the two screens cannot disagree.
        For Each fruitLabel As Label In New Label() {Form2.Label1, Form2.Label2, Form2.Label3, Form2.Label4, Form2.Label5, Form2.Label6, Form2.Label7, Form2.Label8}
            words.Add(fruitLabel.Text)
        Next
        NextWord()
    End Sub

    Private Sub NextWord()
        Dim last As String = word
        ' Redraws until the word differs from the previous one. On the first call last is Nothing,
        ' so any word is accepted; later calls need at least two distinct words to leave the loop.
        Do
            word = words(rnd.Next(words.Count))
        Loop While word = last
        Dim scrambled As String
        ' Ordering the letters by random keys shuffles them, and the loop reshuffles whenever the
        ' shuffle happens to reproduce the word.
        Do
            scrambled = New String(word.OrderBy(Function(c) rnd.Next()).ToArray())
        Loop While scrambled = word
        Label1.Text = scrambled
        TextBox1.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim guess As String = TextBox1.Text.Trim()
        If guess = "" Then
            Label3.Text = "Isi jawabanmu dulu!"
            Return
        End If
        ' The guess is already trimmed, so "  ABC " matches the word "abc".
        If String.Equals(guess, word, StringComparison.OrdinalIgnoreCase) Then
            score += 1
            Label2.Text = "Skor: " & score
            Label3.Text = "Benar!"
        Else
            Label3.Text = "Salah! Jawabannya " & word
        End If
        NextWord()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.Show()
        Me.Hide()
    End Sub
End Class
