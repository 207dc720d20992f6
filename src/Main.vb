' Keeps a spelling list in a list box, which is the only copy of the list that every handler reads
' or rewrites. The list is loaded from and saved to a text file as one line with commas between
' the words. Words are added from a text box and removed by selection, and the list can be sorted
' into a second text box or searched by substring. The Clear handler calls the Save handler and
' then reads the ListSaved flag it sets, so the save must finish first. Pressing Return in three
' text boxes runs the button handler beside each, and loading the form fills the about labels from
' the assembly info.
Imports System.IO

Public Class Main
    ''' <summary>
    ''' Copies the list box items into a plain string array so they can be sorted or scanned without
    ''' touching the control; each item must be a String or the For Each cast throws.
    ''' </summary>
    Private Function GetArray(ByVal Collection As ListBox.ObjectCollection) As String()
        Dim Data As New List(Of String)
        For Each I As String In Collection
            Data.Add(I)
        Next I

        Return Data.ToArray
    End Function
    Private Sub AddToCollection(ByRef Collection As ListBox.ObjectCollection, ByVal WhatToAdd As Object)
        Collection.Add(WhatToAdd)
    End Sub
    ''' <summary>
    ''' Loading replaces the current list without offering to save it first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OpenSpellingListFileDialog As New OpenFileDialog
        OpenSpellingListFileDialog.Filter = "Spelling Lists (*.lst)|*.lst|All Files (*.*)|*.*"
        If OpenSpellingListFileDialog.ShowDialog(Me) = DialogResult.OK Then
            ListBox1.Items.Clear()
            Dim WholeSpllingListInformation As String
            WholeSpllingListInformation = My.Computer.FileSystem.ReadAllText(OpenSpellingListFileDialog.FileName)
            ' Splits on commas only and trims nothing, so "cat, dog" gives "cat" and " dog", and
            ' an empty file gives one empty item.
            Dim SpellingListInformationArray() As String = WholeSpllingListInformation.Split(New Char() {","c})
            For Each Item As String In SpellingListInformationArray
                Item.Replace(",", Nothing)
                ListBox1.Items.Add(Item)
            Next
        End If
    End Sub
    ' False when the last Save click's dialog was cancelled, so Button2_Click keeps the list.
    Private ListSaved As Boolean
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim SaveSpellingListFileDialog As New SaveFileDialog
        SaveSpellingListFileDialog.Filter = "Spelling Lists (*.lst)|*.lst|All Files (*.*)|*.*"
        ' Assigned before the branch so a cancelled dialog leaves it False for Button2_Click to
        ' see.
        ListSaved = SaveSpellingListFileDialog.ShowDialog(Me) = DialogResult.OK
        If ListSaved Then

            Dim Data As New List(Of String)
            For Each I As String In ListBox1.Items
                Data.Add(I)
            Next I

            Dim WordsArray() As String = Data.ToArray
            Dim Content As String = Nothing
            Dim HowMany As Integer = WordsArray.Length
            Dim Position As Integer = 0
            ' Commas go only between words: for a, b, c HowMany is 3, positions 1 and 2 add a
            ' comma and position 3 does not, giving "a,b,c", the format Button1_Click splits.
            For Each Word As String In WordsArray
                Position += 1
                If HowMany = Position Then
                    Content += Word
                Else
                    Content += Word + ","
                End If
            Next

            ' False overwrites the chosen file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(SaveSpellingListFileDialog.FileName, Content, False)

        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Yes clears only if the save dialog was confirmed, No clears at once, and Cancel keeps
        ' the list.
        Dim AskUser As MsgBoxResult = MsgBox("Do you want to save current spelling list?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNoCancel)
        If AskUser = MsgBoxResult.Yes Then
            Button3_Click(Nothing, EventArgs.Empty)
            If Not ListSaved Then Return
        ElseIf AskUser = MsgBoxResult.Cancel Then
            Return
        End If
        ListBox1.Items.Clear()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' VB string comparison treats an empty box as equal to Nothing, so blank input is refused,
        ' though a box of spaces is still added.
        If TextBox1.Text = Nothing Then
            MsgBox("Please type in a word to add to the list.", MsgBoxStyle.Exclamation)
            Return
        End If
        AddToCollection(ListBox1.Items, TextBox1.Text)
        TextBox1.Text = Nothing
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            If ListBox1.SelectedItem = Nothing Then Return
            ' Removing by index takes out only the selected entry when the same word appears
            ' twice.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        Catch
        End Try
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' With no selection SelectedIndex is -1 and the indexer throws, so the Catch leaves
            ' the box text unchanged.
            TextBox1.Text = ListBox1.Items.Item(ListBox1.SelectedIndex)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' KeyData equals Keys.Return only with no modifier held, so Shift+Return adds nothing.
        If e.KeyData = Keys.Return Then
            Button4_Click(Nothing, EventArgs.Empty)
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox2.Text = Nothing
        Dim WordsToBeSorted As String() = GetArray(ListBox1.Items)
        ' Sorts the copy, so the list box keeps its own order; each word is followed by a line
        ' break, including the last.
        Array.Sort(WordsToBeSorted)
        For Each SortedWord As String In WordsToBeSorted
            TextBox2.Text += SortedWord & vbNewLine
        Next
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim TypedWord As String = TextBox3.Text
        Dim result As String = Nothing
        Dim ListBoxArray As String() = GetArray(ListBox1.Items)
        For Each ArrayValue As String In ListBoxArray
            ' Contains is case-sensitive, so "at" finds "cat" but not "CAT", and an empty search
            ' box matches every word.
            If ArrayValue.Contains(TypedWord) Then
                result += ArrayValue & vbNewLine
            End If
        Next
        If result = Nothing Then
            MsgBox("That word was not found in any of the list words!", MsgBoxStyle.Exclamation)
        Else
            MsgBox(result, MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Phrase As String = TextBox4.Text
        ' Escaping keeps spaces and symbols intact in the query, so "ice cream" is sent as
        ' "ice%20cream".
        Phrase = Uri.EscapeDataString(Phrase)
        WebBrowser1.Navigate("http://dictionary.reference.com/search?q=" & Phrase)
    End Sub
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub
    Private Sub MyTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyTab.SelectedIndexChanged
        ' The window title follows the caption of whichever tab is selected.
        Me.Text = MyTab.SelectedTab.Text + " - Homework Helpers"
    End Sub
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyData = Keys.Return Then
            Button7_Click(Nothing, EventArgs.Empty)
        End If
    End Sub
    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        If e.KeyData = Keys.Return Then
            Button8_Click(Nothing, EventArgs.Empty)
        End If
    End Sub
End Class
