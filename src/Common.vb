Module Common
    ''' <summary>
    ''' Windows' shell32 API: opens a file or address with the program the shell gives it.
    ''' </summary>
    Public Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr

    ''' <summary>
    ''' Shows the error's message in a message box captioned with where it happened.
    ''' </summary>
    Public Sub HandleError(ByVal source As String, ByVal ex As Exception)
        MessageBox.Show(ex.Message, source)
    End Sub
End Module
