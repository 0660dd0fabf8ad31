' Stand-in for the Windows COM object Scripting.FileSystemObject, which does not exist here.
' CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. It holds only the
' members that Form1.save_file_php calls, and does the file work with System.IO.
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ''' <summary>Creates the file empty, replacing one that is already there.</summary>
        Public Sub CreateTextFile(ByVal path As String)
            System.IO.File.Create(path).Close()
        End Sub

        Public Function GetFile(ByVal path As String) As File
            If Not System.IO.File.Exists(path) Then Throw New System.IO.FileNotFoundException("File not found", path)
            Return New File(path)
        End Function
    End Class

    Public Class File
        Private ReadOnly path As String

        Friend Sub New(ByVal path As String)
            Me.path = path
        End Sub

        ''' <summary>
        ''' Opens the file for appending (iomode 8) in the system default encoding (format -2), the
        ''' one way save_file_php opens it.
        ''' </summary>
        Public Function OpenAsTextStream(ByVal iomode As Integer, ByVal format As Integer) As TextStream
            If iomode <> 8 OrElse format <> -2 Then Throw New NotSupportedException("iomode " & iomode & ", format " & format)
            Return New TextStream(New System.IO.FileStream(path, System.IO.FileMode.Append, System.IO.FileAccess.Write))
        End Function
    End Class

    Public Class TextStream
        Private ReadOnly stream As System.IO.Stream

        Friend Sub New(ByVal stream As System.IO.Stream)
            Me.stream = stream
        End Sub

        ''' <summary>Writes the text as it is in the system default encoding, with no byte-order mark.</summary>
        Public Sub Write(ByVal text As String)
            Dim bytes() As Byte = Encoding.Default.GetBytes(text)
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub Close()
            stream.Close()
        End Sub
    End Class

End Namespace
