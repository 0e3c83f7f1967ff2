' Test helper: while a path under test runs, a timer on the test's own thread answers the dialogs
' that it opens and records and closes every message box, so that no modal window hangs the run.
Imports System.Reflection

<Assembly: DisposeForms>

Module Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly handled As New HashSet(Of Form)

    ''' <summary>Answers the next open form of type T with handler.</summary>
    Public Sub Answer(Of T As Form)(ByVal handler As Action(Of T))
        answers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) handler(CType(f, T))))
    End Sub

    ''' <summary>Runs action with the timer answering; the answers not used are dropped.</summary>
    Public Sub Run(ByVal action As Action)
        Messages.Clear()
        handled.Clear()
        Dim started As Date = Now
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() Tick(started)
            timer.Start()
            Try
                action()
            Finally
                timer.Stop()
                answers.Clear()
                ' Under Mono, Application.Exit leaves a quit message that would end the next dialog.
                Application.DoEvents()
            End Try
        End Using
    End Sub

    ''' <summary>Types key into control, as its KeyPress handlers see it.</summary>
    Public Sub Press(ByVal control As Control, ByVal key As Char)
        Raise(control, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    ''' <summary>Double-clicks control, as its MouseDoubleClick handlers see it.</summary>
    Public Sub DoubleClick(ByVal control As Control)
        Raise(control, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
    End Sub

    Private Sub Raise(ByVal control As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Private Sub Tick(ByVal started As Date)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse handled.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                handled.Add(f)
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
                Continue For
            End If
            Dim i As Integer = answers.FindIndex(Function(a) a.Key Is f.GetType())
            If i >= 0 Then
                Dim handler As Action(Of Form) = answers(i).Value
                answers.RemoveAt(i)
                handled.Add(f)
                handler(f)
            ElseIf f.Modal AndAlso (Now - started).TotalSeconds > 60 Then
                ' A dialog that no test answers is closed, so that the run goes on and fails.
                handled.Add(f)
                f.Close()
            End If
        Next
    End Sub
End Module

''' <summary>
''' Disposes the forms that a test leaves open. Under Mono, the finalizer of a form that another
''' form owns fails and stops the run.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class DisposeFormsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(ByVal methodUnderTest As MethodInfo)
        Dim forms As Object = Global.clinic_system.My.MyProject.Forms
        Dim defaults = forms.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance).Select(Function(field) field.GetValue(forms))
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Concat(defaults.OfType(Of Form)()).ToList()
            f.Dispose()
        Next
    End Sub
End Class
