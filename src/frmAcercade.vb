' Form that, on load, works out a title from the assembly information and then passes itself to
' CargaCaption, and that closes when its accept button is clicked.
Option Strict Off
Option Explicit On

Imports System.IO

Public NotInheritable Class frmAcercade

    Private Sub frmAcercade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ApplicationTitle As String

        ' If the Title attribute is empty, the assembly name is used with everything after its
        ' last dot removed, so a name like App.Core gives App.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        CargaCaption(Me)

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Me.Close()
    End Sub

End Class
