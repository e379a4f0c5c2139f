Imports System.Globalization
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real main form and answers the modal windows it opens (message boxes and file
''' dialogs) from a timer, as a user would: a queued answer first, else the box is closed. The
''' text of every message box is kept in Boxes.
''' </summary>
Friend NotInheritable Class Ui
    Implements IDisposable

    Public ReadOnly Form As MAB_Main_Form
    Public ReadOnly Boxes As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private WithEvents Watch As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Form = New MAB_Main_Form()
        Form.Show()
        Application.DoEvents()
        Watch.Start()
    End Sub

    Public Sub Answer(answerWith As Action(Of Form))
        Answers.Enqueue(answerWith)
    End Sub

    ''' <summary>
    ''' Queues the file dialog's answer: type the name and press its Open or Save button; then runs
    ''' afterPress, before the program goes on.
    ''' </summary>
    Public Sub AnswerFile(fileName As String, Optional afterPress As Action = Nothing)
        Answer(Sub(dialog)
                   All(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                   All(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
                   afterPress?.Invoke()
               End Sub)
    End Sub

    ''' <summary>Every control below parent, at any depth.</summary>
    Friend Shared Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        Watch.Stop()
        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then Boxes.Add(CStr(text.GetValue(dialog)))
        If Answers.Count > 0 Then Answers.Dequeue()(dialog) Else dialog.Close()
        Watch.Start()
    End Sub

    ''' <summary>Sets a numeric input by its control name.</summary>
    Public Sub SetValue(name As String, value As Decimal)
        CType(Form.Controls.Find(name, True)(0), NumericUpDown).Value = value
    End Sub

    Public Function Shown(name As String) As String
        Return Form.Controls.Find(name, True)(0).Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Stop()
        Form.Dispose()
        Application.DoEvents()
    End Sub
End Class
