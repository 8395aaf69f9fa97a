Imports System.Reflection

' Reaches the program's own default form instances (My.Forms), which its code uses to move
' between screens, and lets each test start from new ones.
Public MustInherit Class Screens

    Friend Shared ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    <TearDown>
    Public Sub DisposeAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' The Plus generators rebuild their nick on the form's MouseMove, as a pointer over it does.
    Protected Shared Sub MoveMouseOver(form As Form)
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(form, New Object() {New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0)})
    End Sub
End Class
