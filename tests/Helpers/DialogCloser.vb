Imports System.Reflection

''' <summary>
''' Closes the message boxes and modal dialogs that the code under test opens, and keeps what
''' each one said, so that a test run never waits for a person.
''' </summary>
Public Class DialogCloser
    Implements IDisposable

    ''' <summary>Caption and text of each message box closed, in order.</summary>
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly m_Timer As New Timer With {.Interval = 150}
    Private ReadOnly m_Answer As Func(Of Form, DialogResult)
    Private ReadOnly m_Known As New HashSet(Of Form)
    Private ReadOnly m_Answered As New Dictionary(Of Form, DialogResult)

    ''' <param name="answer">Gives the result for each dialog found (None leaves it open); the default answers OK.</param>
    Public Sub New(Optional answer As Func(Of Form, DialogResult) = Nothing)
        m_Answer = If(answer, Function(f) DialogResult.OK)
        For Each f As Form In Application.OpenForms
            m_Known.Add(f)
        Next
        AddHandler m_Timer.Tick, AddressOf OnTick
        m_Timer.Start()
    End Sub

    ''' <summary>The text shown in a message box form, or its caption for other forms.</summary>
    Public Shared Function TextOf(f As Form) As String
        For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then
                Return f.Text & "|" & CStr(fi.GetValue(f))
            End If
        Next
        Return f.Text
    End Function

    Private Sub OnTick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso Not m_Known.Contains(f) AndAlso f.Visible Then
                ' The answer is given again on each tick until the dialog has closed, since one
                ' given before its modal loop starts is lost.
                If Not m_Answered.ContainsKey(f) Then
                    Seen.Add(TextOf(f))
                    m_Answered(f) = m_Answer(f)
                End If
                If m_Answered(f) = DialogResult.None Then
                    m_Known.Add(f)
                Else
                    Answer(f, m_Answered(f))
                End If
            End If
        Next
    End Sub

    ''' <summary>Clicks the dialog's button for the answer (by its result or its text) where it has one, else sets the result.</summary>
    Private Shared Sub Answer(f As Form, result As DialogResult)
        ' The text comes first: Mono's message box gives its No button the result Cancel too.
        Dim btn As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = result.ToString())
        If btn Is Nothing Then btn = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = result)
        If btn Is Nothing Then
            f.DialogResult = result
        Else
            btn.PerformClick()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Stop()
        m_Timer.Dispose()
    End Sub
End Class
