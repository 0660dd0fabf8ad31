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
        ''' iomode: 1 reading, 2 writing, 8 appending; only writing and appending are served.
        ''' format: -2 the system default encoding, -1 Unicode, 0 ASCII.
        ''' </summary>
        Public Function OpenAsTextStream(ByVal iomode As Integer, ByVal format As Integer) As TextStream
            Dim mode As System.IO.FileMode
            Select Case iomode
                Case 2 : mode = System.IO.FileMode.Create
                Case 8 : mode = System.IO.FileMode.Append
                Case Else : Throw New NotSupportedException("iomode " & iomode)
            End Select
            Dim encoding As Encoding
            Select Case format
                Case -1 : encoding = Encoding.Unicode
                Case 0 : encoding = Encoding.ASCII
                Case Else : encoding = Encoding.Default
            End Select
            Return New TextStream(New System.IO.FileStream(path, mode, System.IO.FileAccess.Write), encoding)
        End Function
    End Class

    Public Class TextStream
        Private ReadOnly stream As System.IO.Stream
        Private ReadOnly encoding As Encoding

        Friend Sub New(ByVal stream As System.IO.Stream, ByVal encoding As Encoding)
            Me.stream = stream
            Me.encoding = encoding
        End Sub

        ''' <summary>Writes the text as it is, with no byte-order mark.</summary>
        Public Sub Write(ByVal text As String)
            Dim bytes() As Byte = encoding.GetBytes(text)
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub Close()
            stream.Close()
        End Sub
    End Class

End Namespace
