Imports System.Math
Imports System.ComponentModel
Imports RenneRio
Imports System.Data.SqlClient
Imports System.IO.Path

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Diabetes
    Inherits RenneRio.FrmBlank

    'Required by the Windows Form Designer

    Friend WithEvents RCMicroResult As RenneRio.RCvalue
    ''' <summary>
    ''' Declared WithEvents, so any method with a Handles clause for this field is attached to
    ''' whatever control the field holds, and assigning another control to the field moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents RCHbA1cStandard As RenneRio.RCvalue
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSCI As System.Windows.Forms.Button
    Friend WithEvents BtnPassword As System.Windows.Forms.Button
    Friend WithEvents BtnStatins As System.Windows.Forms.Button
    Friend WithEvents BtnAces As System.Windows.Forms.Button
    ''' <summary>
    ''' The combo fields use the RenneRio RcCombo type, unlike the RCvalue fields around them, so
    ''' code that sets Value on RCvalue controls does not apply to them.
    ''' </summary>
    Friend WithEvents RcCEthnicity As RenneRio.RcCombo
    Friend WithEvents RcCSmokingStat As RenneRio.RcCombo
    Friend WithEvents RcCActivity As RenneRio.RcCombo
    Friend WithEvents RcCRRisk As RenneRio.RcCombo
    Friend WithEvents RcCLRisk As RenneRio.RcCombo
    Friend WithEvents RcCUrine As RenneRio.RcCombo
    Friend WithEvents RcCRAmp As RenneRio.RcCombo
    Friend WithEvents RcCLAmp As RenneRio.RcCombo
    Friend WithEvents RcCBlind As RenneRio.RcCombo
    ''' <summary>
    ''' Friend access lets other classes in the assembly reach these controls through the Diabetes
    ''' default instance, as frmSCIDC does when it sets a foot-screening box's Value to 1.
    ''' </summary>
    Friend WithEvents RCSubcut As RenneRio.RCvalue
    Friend WithEvents RCNoErectileDysf As RenneRio.RCvalue
    Friend WithEvents RCErectileDysf As RenneRio.RCvalue
    Friend WithEvents RCType2DDR As RenneRio.RCvalue
    Friend WithEvents RCType1DDR As RenneRio.RCvalue
    Friend WithEvents RCDDR As RenneRio.RCvalue
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents RCEdProg As RenneRio.RCvalue
    Friend WithEvents Label87 As System.Windows.Forms.Label

End Class
