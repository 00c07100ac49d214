Imports System.Linq
Imports System.Windows.Forms

' Answers the modal message boxes that a job opens (under a test nobody would close them) and keeps
' their texts.
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Public Sub New(ByVal answer As DialogResult)
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    Texts.Add(If(field Is Nothing, box.Text, CStr(field.GetValue(box))))
                    box.DialogResult = answer
                Next
            End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
