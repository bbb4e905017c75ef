<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A card reader folder in a temporary directory, named by EID_READERS, with one reader.
Public Class Reader
    Implements IDisposable

    Private ReadOnly m_folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly m_card As String = Path.Combine(m_folder, "reader1", "card.txt")

    Public Sub New()
        Directory.CreateDirectory(Path.GetDirectoryName(m_card))
        Environment.SetEnvironmentVariable("EID_READERS", m_folder)
    End Sub

    ' Puts a card of stubs/cards in; returns True, so that it can be a step.
    Public Function Insert(card As String) As Boolean
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cards", card & ".txt"), m_card, True)
        Return True
    End Function

    Public Function Remove() As Boolean
        File.Delete(m_card)
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("EID_READERS", Nothing)
        Directory.Delete(m_folder, True)
    End Sub

End Class

' Runs steps on a Windows Forms Timer, which ticks inside the modal loops of the form and of the
' dialogs it opens: each step is tried on every tick until it returns True. Once all are done, or
' one is not done within five seconds, every tick closes the open forms, until it is disposed.
Public Class Steps
    Implements IDisposable

    Private ReadOnly m_steps As Func(Of Boolean)()
    Private WithEvents m_timer As New Timer With {.Interval = 100}
    Private m_ticks As Integer
    Public Index As Integer

    Public Sub New(ParamArray steps As Func(Of Boolean)())
        m_steps = steps
        m_timer.Start()
    End Sub

    Private Sub m_timer_Tick(sender As Object, e As EventArgs) Handles m_timer.Tick
        m_ticks += 1
        If Index < m_steps.Length AndAlso m_ticks <= 50 AndAlso m_steps(Index)() Then
            Index += 1
            m_ticks = 0
        End If
        If Index = m_steps.Length OrElse m_ticks > 50 Then
            For Each form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                form.Close()
            Next
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Dispose()
    End Sub

    Public Sub AssertDone()
        Assert.True(Index = m_steps.Length, "step " & Index & " was not done")
    End Sub

    Public Shared Function TextOf(form As Form, name As String) As String
        Return form.Controls.Find(name, True).Single().Text
    End Function

    Public Shared Function Photo(form As Form) As Image
        Return CType(form.Controls.Find("picImage", True).Single(), PictureBox).Image
    End Function

    ' Clicks outside the timer's tick, so that the dialogs that the click opens let the timer tick.
    Public Shared Function Click(form As Form, name As String) As Boolean
        Dim button = CType(form.Controls.Find(name, True).Single(), Button)
        form.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
        Return True
    End Function

    ' Closes the certificate dialog once it is open: returns its details, or Nothing while none is open.
    Public Shared Function CloseCertificate() As String
        Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Controls.Find("txtDetails", False).Length > 0)
        If dialog Is Nothing Then Return Nothing
        dialog.Close()
        Return TextOf(dialog, "txtDetails")
    End Function

    ' The text of the open message box, or Nothing.
    Public Shared Function MessageBoxText() As String
        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm")
        If box Is Nothing Then Return Nothing
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

End Class
