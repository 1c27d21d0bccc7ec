''' <summary>
''' Gathers numbered controls, such as pbOut1..pbOut16, into one array.
''' </summary>
Public Class ControlArrayUtils
    ' Index i holds the child of parent named prefix & i & suffix; index 0 holds nothing. The
    ' array is of the controls' own type, so it can be assigned to a PictureBox() and the like.
    Public Shared Function getControlArray(ByVal parent As Control, ByVal prefix As String, ByVal suffix As String) As Array
        Dim count As Integer = 0
        Do While parent.Controls.ContainsKey(prefix & (count + 1) & suffix)
            count += 1
        Loop
        Dim controls As Array = Array.CreateInstance(parent.Controls(prefix & 1 & suffix).GetType(), count + 1)
        For i As Integer = 1 To count
            controls.SetValue(parent.Controls(prefix & i & suffix), i)
        Next
        Return controls
    End Function
End Class
