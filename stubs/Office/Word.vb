' Stand-in for Word's automation library (Microsoft.Office.Interop.Word), a host program that
' cannot be had here. It tells on standard output which document a user would see opened, and a quit.
Namespace Global.Microsoft.Office.Interop.Word

    Friend Class Application

        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New Documents()

        Public Sub Quit()
            Console.WriteLine("Word: quit")
        End Sub

    End Class

    Friend Class Documents

        Public Sub Open(ByVal FileName As Object, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing)
            If Not IO.File.Exists(CStr(FileName)) Then
                Throw New IO.FileNotFoundException("Word cannot find the document " & CStr(FileName), CStr(FileName))
            End If
            Console.WriteLine("Word: document opened " & CStr(FileName) & ", read-only " & CBool([ReadOnly]))
        End Sub

    End Class

End Namespace
