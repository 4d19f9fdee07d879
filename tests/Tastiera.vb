Imports System.Reflection

''' <summary>
''' Typing and hosting as a user meets the controls: each character reaches the control as the
''' WM_CHAR message that a key press sends, through the control's own WndProc.
''' </summary>
Module Tastiera
    Private Const WM_CHAR As Integer = &H102

    Sub Digita(ByVal box As Control, ByVal testo As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c As Char In testo
            wndProc.Invoke(box, New Object() {Message.Create(box.Handle, WM_CHAR, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    Function Ospita(ByVal ParamArray controlli() As Control) As Form
        Dim f As New Form With {.Size = New Size(1100, 700)}
        Dim y As Integer = 0
        For Each c In controlli
            c.Top = y
            y += c.Height
            f.Controls.Add(c)
        Next
        f.Show()
        Application.DoEvents()
        Return f
    End Function
End Module
