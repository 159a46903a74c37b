Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program reads and writes its files beside Application.StartupPath, which under the test
''' host is the host's folder; the files the build puts beside the program are copied there, and
''' the database is made anew from Patient.sql and the settings are reset.
''' </summary>
Public Module TestSupport
    Public Sub FreshDatabase()
        Dim source As String = AppDomain.CurrentDomain.BaseDirectory
        For Each file As String In {"Patient.sql", "galdaviologo.jpg", "help-1.pdf"}
            IO.File.Copy(Path.Combine(source, file), Path.Combine(Application.StartupPath, file), True)
        Next
        IO.File.Delete(Path.Combine(Application.StartupPath, "Patient.mdb"))
        galdavio.My.Settings.Reset()
    End Sub
End Module

Public Module MainFormSupport
    ''' <summary>
    ''' Starts the main window as My.Application does (its default instance, shown), over a fresh
    ''' database unless keepDatabase; the window of an earlier test is closed first.
    ''' </summary>
    Public Function StartMainForm(Optional ByVal keepDatabase As Boolean = False) As galdavio.frmMain
        CloseMainForm()
        If Not keepDatabase Then FreshDatabase()
        Dim main As galdavio.frmMain = galdavio.My.MyProject.Forms.frmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public Sub CloseMainForm()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        galdavio.My.MyProject.Forms.frmMain = Nothing
    End Sub
End Module

''' <summary>
''' Answers the modal windows a handler opens (message boxes, dialogs): while it is in use, every
''' modal window that shows is closed with the next of the given results (the last one repeats),
''' and its text is kept in Seen.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable
    Private WithEvents Timer As New Timer() With {.Interval = 50}
    Private ReadOnly Answers As Queue(Of DialogResult)
    Private LastAnswer As DialogResult
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ByVal ParamArray answers() As DialogResult)
        Me.Answers = New Queue(Of DialogResult)(answers)
        LastAnswer = If(answers.Length > 0, answers(answers.Length - 1), DialogResult.OK)
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.Visible Then
                Seen.Add(form.Text & "|" & String.Join("|", form.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & MessageText(form))
                form.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), LastAnswer)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Stop()
        Timer.Dispose()
    End Sub
End Class

Public Module MessageBoxSupport
    ''' <summary>
    ''' The message of a message box, after a "|"; Mono draws it, so it is no control's Text (it is
    ''' kept in the form's msgbox_text). Empty for other windows.
    ''' </summary>
    Public Function MessageText(ByVal form As Form) As String
        Dim field As Reflection.FieldInfo = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return If(field Is Nothing, "", "|" & CStr(field.GetValue(form)))
    End Function
End Module

Public Module PictureSupport
    ''' <summary>
    ''' Copies the jpg folder the build puts beside the program (button bitmaps, the print
    ''' header's logo) to the test host's folder, where the program looks for it.
    ''' </summary>
    Public Sub CopyPictures()
        Dim target As String = Path.Combine(Application.StartupPath, "jpg")
        Directory.CreateDirectory(target)
        For Each file As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jpg"))
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)), True)
        Next
    End Sub
End Module
