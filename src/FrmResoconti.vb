' Declares a Windows Forms form made of many labels and one group box. Its constructor builds the
' controls through InitializeComponent, and its Dispose override releases the component container
' before handing off to the base form. The controls are Friend WithEvents fields, so other code in
' the assembly can read or set them and attach handlers with Handles clauses. Two DataView fields
' are created with each form instance and are not tied to any table here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers, including both DataView objects, run before this body; the control
    ''' fields hold Nothing until assigned, so any code that touches them must run after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; components may be Nothing if no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs on both the disposing and the finalizing path, so the form's own
            ' resources are always released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses and moves those handlers to the new
    ''' object whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni09 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni10 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni07 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni08 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni05 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni06 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni03 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni04 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni01 As System.Windows.Forms.Label
    Friend WithEvents EtiDiRiduzioni02 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni09 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni10 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni07 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni08 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni05 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni06 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni03 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni04 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni01 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoRiduzioni02 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' The only container control declared here; every other declared control is a Label.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EtiTotaleImpStipendio As System.Windows.Forms.Label
    Friend WithEvents Imp07 As System.Windows.Forms.Label
    Friend WithEvents EtiStipImpTredicesima As System.Windows.Forms.Label
    Friend WithEvents EtiAdpersonam As System.Windows.Forms.Label
    Friend WithEvents Imp06 As System.Windows.Forms.Label
    Friend WithEvents EtiAumentoContratto As System.Windows.Forms.Label
    Friend WithEvents EtiOreAggiuntive As System.Windows.Forms.Label
    Friend WithEvents EtiRetribuzioneProfessionale As System.Windows.Forms.Label
    Friend WithEvents EtiVacanzaContratto As System.Windows.Forms.Label
    Friend WithEvents EtiStipendioBase As System.Windows.Forms.Label
    Friend WithEvents EtiContingenzaBase As System.Windows.Forms.Label
    Friend WithEvents EtiImp07 As System.Windows.Forms.Label
    Friend WithEvents EtiImp08 As System.Windows.Forms.Label
    Friend WithEvents EtiImp05 As System.Windows.Forms.Label
    Friend WithEvents EtiImp06 As System.Windows.Forms.Label
    Friend WithEvents EtiImp03 As System.Windows.Forms.Label
    Friend WithEvents Eti001 As System.Windows.Forms.Label
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents EtiImp02 As System.Windows.Forms.Label
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents EtiAnnoCalcoloStipendio As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim makes these Private to the form; each starts with no Table assigned, so it
    ''' exposes no rows until one is set.
    ''' </summary>
    Dim DvMesiPensione As New DataView
    Dim DvTipoPensione As New DataView

End Class
