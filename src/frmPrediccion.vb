' Declares the controls and private numeric state of a Windows Forms form, with fields only and no
' logic. Most controls come in groups: a caption label, then two text boxes with suffixes 1 and 2,
' each with its own label. A single button sits among them. Two blocks of Double fields, prefixed
' CE_ and CD_, hold values that start at zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly. WithEvents lets methods
    ''' with a Handles clause receive their events, and assigning a new control to the field moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents txtCoefi_MN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtCoefi_MN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents lblMN As System.Windows.Forms.Label
    Friend WithEvents txtCoefi_BN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtCoefi_BN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblBN As System.Windows.Forms.Label
    Friend WithEvents txtDefleMod_Dm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtDefleMod_Dm1 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents lblDefleMod As System.Windows.Forms.Label
    Friend WithEvents txtAltSecTo_h2 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtAltSecTo_h1 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents txtDeflexion_D2 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtDeflexion_D1 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblDeflec As System.Windows.Forms.Label
    Friend WithEvents txtNumCar_CN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtNumCar_CN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblCN As System.Windows.Forms.Label
    Friend WithEvents lblUniDelta2 As System.Windows.Forms.Label
    Friend WithEvents txtDelta2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDelta21 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only Button declared here. It does nothing until a Click handler is bound to it.
    ''' </summary>
    Friend WithEvents cmdEXEPrediccion As System.Windows.Forms.Button
    Friend WithEvents lblNeumaDel1 As System.Windows.Forms.Label
    Friend WithEvents lblNeumaTra1 As System.Windows.Forms.Label
    Friend WithEvents litMut1 As System.Windows.Forms.Label
    Friend WithEvents txtMUt As System.Windows.Forms.TextBox
    Friend WithEvents txtReacVer1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtRK1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtDelta As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblNeumaDel3 As System.Windows.Forms.Label
    Friend WithEvents lblNeumaTra3 As System.Windows.Forms.Label
    Friend WithEvents lblNeumaDel2 As System.Windows.Forms.Label
    Friend WithEvents lblNeumaTra2 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is the only Public field. A String field stays Nothing until something assigns it, so
    ''' readers must allow for Nothing.
    ''' </summary>
    Public xti_TipOpera As String

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. These strings also start as
    ''' Nothing.
    ''' </summary>
    Dim Ref_Tractor As String
    Dim old_Version As String
    Dim m_TipTeoria As String
    Dim m_SelTraccion As String
    ''' <summary>
    ''' These are the 16 CE_ values, mostly in 1/2 pairs; CE_RKV and CE_MK have no partner. Each is
    ''' 0.0 until assigned, so a division by one of them before assignment gives Infinity or NaN
    ''' rather than an exception.
    ''' </summary>
    Dim CE_DEL1 As Double
    Dim CE_DEL2 As Double
    Dim CE_DELM1 As Double
    Dim CE_DELM2 As Double
    Dim CE_CN1 As Double
    Dim CE_CN2 As Double
    Dim CE_MN1 As Double
    Dim CE_MN2 As Double
    Dim CE_BN1 As Double
    Dim CE_BN2 As Double
    Dim CE_K1 As Double
    Dim CE_K2 As Double
    Dim CE_RK1 As Double
    Dim CE_RK2 As Double
    Dim CE_RKV As Double
    Dim CE_MK As Double

    ''' <summary>
    ''' The 16 CD_ values differ from the CE_ set. They have no MN pair, but add R1Y/R2Y, FT and a
    ''' DESLI pair. They also start at 0.0.
    ''' </summary>
    Dim CD_R1Y As Double
    Dim CD_R2Y As Double
    Dim CD_DELM1 As Double
    Dim CD_DELM2 As Double
    Dim CD_CN1 As Double
    Dim CD_CN2 As Double
    Dim CD_BN1 As Double
    Dim CD_BN2 As Double
    Dim CD_K1 As Double
    Dim CD_K2 As Double
    Dim CD_RK1 As Double
    Dim CD_RK2 As Double
    Dim CD_RKV As Double
    Dim CD_FT As Double
    Dim CD_DESLI1 As Double
    Dim CD_DESLI2 As Double

End Class
