<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Field initializers such as pcgis run before this body, but every WithEvents control field
    ''' below stays Nothing until InitializeComponent assigns it, so the Handles clauses bound to
    ''' those controls only take effect after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched; components is also Nothing if the form holds no
            ' container-tracked components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a different control to one of these fields moves its
    ''' Handles-bound event handlers to the new instance.
    ''' </summary>
    Friend WithEvents TextTempScanIDSentA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VerifyLabelA As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents TimerStartA As System.Windows.Forms.Timer
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTempScanIDA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTempScanNameA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddTempScanA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeletTempScanA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridConnectA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TempScanDatabaseA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ColorUpdateEditA As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckOnErrorA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StatusUpdateA As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Class-level Dim is Private, so each form instance gets its own struct.
    ''' </summary>
    Dim pcgis As New AltPcgi.PCG_INTERFACE_STRUCT()
    ''' <summary>
    ''' Private, and 0 until code assigns it.
    ''' </summary>
    Dim retVal As Integer

End Class
