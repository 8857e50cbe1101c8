Public Class frmGenFile

    Public m_TipOper As String 'Creacion o carga del ficheero para el destino TXT/WORD/PDF/HTML/XML/EXCEL
    Public m_Ext As String
    Public Boton_OK As Boolean


    Private Sub frmGenFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
