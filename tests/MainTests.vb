Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the real Main form as a user does. The tests share one class, so xunit runs them one at
''' a time.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh Main is built for each test, since xunit creates a new instance of the test class
    ''' per test, so no list contents or selections carry over between tests.
    ''' </summary>
    Private ReadOnly Form As New Main
    ''' <summary>
    ''' A random folder name under the temp path keeps the list files one test writes apart from any
    ''' other run's files.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' The form is shown before any test acts, so its controls are created as they are for a user.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Folder)
        Form.Show()
    End Sub

    ''' <summary>
    ''' The folder is deleted recursively because tests leave .lst files in it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Subclassing the project's application class gives access to the protected OnCreateMainForm,
    ''' which sets MainForm without calling Run.
    ''' </summary>
    Private Class StartUnderTest
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Walks depth first and yields a parent before its children, so a child's whole subtree comes
    ''' before its next sibling; Parent itself is not yielded.
    ''' </summary>
    Private Shared Iterator Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        For Each Child As Control In Parent.Controls
            Yield Child
            For Each GrandChild As Control In AllControls(Child)
                Yield GrandChild
            Next
        Next
    End Function

    ''' <summary>
    ''' Does what the user does, and answers each modal window that opens meanwhile in turn: each
    ''' gets the button with the answer's text, or else, in a file dialog, the answer typed in its
    ''' file-name box and then its accept button. Returns the text of each message box.
    ''' </summary>
    Private Shared Function Answering(ByVal UserAction As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Messages As New List(Of String)
        Dim Waiting As New Queue(Of String)(Answers)
        Dim Answered As Form = Nothing
        ' A Windows Forms timer ticks on the UI thread, and a modal dialog runs its own message
        ' loop, so ticks keep firing while UserAction is blocked inside ShowDialog or
        ' MessageBox.Show.
        Using Clock As New Timer With {.Interval = 50}
            AddHandler Clock.Tick,
                Sub()
                    ' Main is not modal, so only dialogs match; skipping the one just answered
                    ' stops it from being answered again while it is still closing.
                    Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(F) F.Modal AndAlso F IsNot Answered)
                    ' Until a dialog is up, a tick does nothing and the next tick tries again.
                    If Dialog Is Nothing OrElse Waiting.Count = 0 Then Return
                    Answered = Dialog
                    Dim Answer As String = Waiting.Dequeue()
                    Dim Controls As List(Of Control) = AllControls(Dialog).ToList()
                    ' The exact type check ignores controls derived from ComboBox; a dialog
                    ' without an editable combo box is handled as a message box.
                    Dim FileNameBox As Control = Controls.FirstOrDefault(Function(C) C.GetType() Is GetType(ComboBox) AndAlso CType(C, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)
                    ' Matching is on exact text, so with answers "Yes", "Cancel" the question box
                    ' gets its Yes button and the following save dialog gets its own Cancel button
                    ' directly.
                    Dim AnswerButton As Button = Controls.OfType(Of Button)().FirstOrDefault(Function(B) B.Text = Answer)
                    If FileNameBox Is Nothing Then
                        ' The message text is read from a private field by reflection, before the
                        ' click closes the box.
                        Messages.Add(CStr(Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)))
                    ElseIf AnswerButton Is Nothing Then
                        ' A file dialog whose buttons don't match the answer takes the answer as a
                        ' path and is confirmed with its accept button.
                        FileNameBox.Text = Answer
                        AnswerButton = CType(Dialog.AcceptButton, Button)
                    End If
                    AnswerButton.PerformClick()
                End Sub
            ' The timer starts before the action, since the action returns only after every dialog
            ' it opened has closed.
            Clock.Start()
            UserAction()
        End Using
        ' Fails unless exactly as many dialogs were answered as answers were given.
        Assert.Empty(Waiting)
        Return Messages
    End Function

    Private Shared Sub PressEnter(ByVal Box As TextBox)
        ' Calls the protected OnKeyDown by reflection, so the box's KeyDown handlers see Return as
        ' if the key were pressed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {New KeyEventArgs(Keys.Return)})
    End Sub

    Private Sub SetList(ByVal ParamArray Words() As String)
        Form.ListBox1.Items.Clear()
        Form.ListBox1.Items.AddRange(Words)
    End Sub

    Private Function ListWords() As String()
        Return Form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub StartMakesMainTheMainForm()
        Using Created As Form = New StartUnderTest().CreateMainForm()
            Assert.IsType(Of Main)(Created)
        End Using
    End Sub

    <Fact>
    Public Sub OpenReplacesTheListWithTheFileSplitOnCommas()
        Dim ListFile As String = Path.Combine(Folder, "week1.lst")
        ' The space before "bat" is kept in the expected list, so splitting does not trim words.
        File.WriteAllText(ListFile, "cat,dog, bat")
        SetList("old")
        Answering(AddressOf Form.Button1.PerformClick, ListFile)
        Assert.Equal({"cat", "dog", " bat"}, ListWords())
    End Sub

    <Fact>
    Public Sub SaveJoinsTheWordsWithCommasAndAnEmptyListWritesAnEmptyFile()
        Dim ListFile As String = Path.Combine(Folder, "week1.lst")
        SetList("cat", "dog")
        Answering(AddressOf Form.Button3.PerformClick, ListFile)
        Assert.Equal("cat,dog", File.ReadAllText(ListFile))

        Dim EmptyFile As String = Path.Combine(Folder, "empty.lst")
        ' With no words the ParamArray is empty, so the list is just cleared.
        SetList()
        Answering(AddressOf Form.Button3.PerformClick, EmptyFile)
        Assert.Equal("", File.ReadAllText(EmptyFile))
    End Sub

    <Fact>
    Public Sub CreateAsksToSaveThenClearsUnlessCancelled()
        SetList("cat")
        ' Cancel on the question leaves the list as it was.
        Dim Messages As List(Of String) = Answering(AddressOf Form.Button2.PerformClick, "Cancel")
        Assert.Equal({"Do you want to save current spelling list?"}, Messages)
        Assert.Equal({"cat"}, ListWords())

        ' Yes, then Cancel in the save dialog, still keeps the list.
        Answering(AddressOf Form.Button2.PerformClick, "Yes", "Cancel")
        Assert.Equal({"cat"}, ListWords())

        Answering(AddressOf Form.Button2.PerformClick, "No")
        Assert.Empty(ListWords())

        Dim ListFile As String = Path.Combine(Folder, "saved.lst")
        SetList("cat", "dog")
        ' Yes, then a file name, saves the list first and then clears it.
        Answering(AddressOf Form.Button2.PerformClick, "Yes", ListFile)
        Assert.Equal("cat,dog", File.ReadAllText(ListFile))
        Assert.Empty(ListWords())
    End Sub

    <Fact>
    Public Sub AddAppendsTheWordBoxByButtonOrEnterButNotWhenEmpty()
        Form.TextBox1.Text = "cat"
        Form.Button4.PerformClick()
        Form.TextBox1.Text = "dog"
        ' Enter in the word box adds the word just as the button does, and each add empties the
        ' box.
        PressEnter(Form.TextBox1)
        Assert.Equal({"cat", "dog"}, ListWords())
        Assert.Equal("", Form.TextBox1.Text)

        ' With the box empty the button only shows a prompt and the list is unchanged.
        Dim Messages As List(Of String) = Answering(AddressOf Form.Button4.PerformClick, "OK")
        Assert.Equal({"Please type in a word to add to the list."}, Messages)
        Assert.Equal({"cat", "dog"}, ListWords())
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedWordOnly()
        SetList("cat", "dog")
        ' With nothing selected the button removes nothing.
        Form.Button5.PerformClick()
        Assert.Equal({"cat", "dog"}, ListWords())

        Form.ListBox1.SelectedIndex = 0
        Form.Button5.PerformClick()
        Assert.Equal({"dog"}, ListWords())
    End Sub

    <Fact>
    Public Sub SelectingAWordPutsItInTheWordBox()
        SetList("cat", "dog")
        Form.ListBox1.SelectedIndex = 1
        Assert.Equal("dog", Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SortShowsTheWordsInAlphabeticalOrder()
        SetList("dog", "cat", "bat")
        Form.MyTab.SelectedTab = Form.TabPage1
        Form.Button6.PerformClick()
        ' Each sorted word is followed by a line break, the last one included.
        Assert.Equal("bat" & vbNewLine & "cat" & vbNewLine & "dog" & vbNewLine, Form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub SmallWordsListsTheWordsThatHoldItCaseSensitive()
        SetList("cat", "dog", "bat")
        Form.MyTab.SelectedTab = Form.SmallWordsTab
        Form.TextBox3.Text = "at"
        ' "at" is found in cat and bat but not dog, and the matches come back in list order.
        Dim Messages As List(Of String) = Answering(AddressOf Form.Button7.PerformClick, "OK")
        Assert.Equal({"cat" & vbNewLine & "bat" & vbNewLine}, Messages)

        Form.TextBox3.Text = "At"
        ' "At" matches no word, because the search is case sensitive.
        Messages = Answering(Sub() PressEnter(Form.TextBox3), "OK")
        Assert.Equal({"That word was not found in any of the list words!"}, Messages)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyInformation()
        Dim Program As Assembly = GetType(Main).Assembly
        Assert.Equal("Homework Helpers", Form.LabelProductName.Text)
        ' The label shows the assembly's version after the prefix "Version ".
        Assert.Equal("Version " & Program.GetName().Version.ToString(), Form.LabelVersion.Text)
        Assert.Equal(Program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, Form.LabelCopyright.Text)
        Assert.Equal(Program.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company, Form.LabelCompanyName.Text)
        Assert.Equal(Program.GetCustomAttribute(Of AssemblyDescriptionAttribute)().Description, Form.TextBoxDescription.Text)
    End Sub

    <Fact>
    Public Sub ChangingTabPutsItsCaptionInTheTitle()
        Form.MyTab.SelectedTab = Form.DictionaryTab
        ' The title becomes the selected tab's caption followed by " - Homework Helpers".
        Assert.Equal("Dictionary - Homework Helpers", Form.Text)
    End Sub
End Class
