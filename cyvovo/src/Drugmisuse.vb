' Declares a form built on RenneRio.FrmBlank: its designer-managed link labels, plain labels and
' RCvalue controls, plus private state made of a Boolean flag, paired batch and manufacturer
' strings, two regime strings, a clin string and a DataTable. Because the class is Partial, these
' declarations merge with the form's other parts at compile time.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Drugmisuse
    Inherits RenneRio.FrmBlank


    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Being WithEvents, each control field moves any Handles-clause handlers to whatever control
    ''' is assigned to it; being Friend, it is reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents RCvalue6 As RenneRio.RCvalue
    Friend WithEvents LinkLARCLeaflet As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLSHHowtofindus As System.Windows.Forms.LinkLabel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LinkCCard2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents LinkLSHWellbeing As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCCard1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents LinkLSHProfessionals As System.Windows.Forms.LinkLabel
    Friend WithEvents Linkrefhelp As System.Windows.Forms.LinkLabel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RCECG As RenneRio.RCvalue
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents LinkGPMonitoring As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkMethPrescribing As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBBVPrevention As System.Windows.Forms.LinkLabel
    Friend WithEvents RCBBVPrevention As RenneRio.RCvalue

    ''' <summary>
    ''' Starts False until code sets it.
    ''' </summary>
    Private CurrentlyOn As Boolean
    ''' <summary>
    ''' Like the string fields after it, this starts as Nothing until assigned.
    ''' </summary>
    Private ABatch As String
    Private AManufacturer As String
    Private BBatch As String
    Private BManufacturer As String
    Private ABBatch As String
    Private ABManufacturer As String
    Private Regime1 As String
    Private Regime2 As String
    Private clin As String
    ''' <summary>
    ''' Starts as Nothing, so reading rows before a table is assigned raises NullReferenceException.
    ''' </summary>
    Private PrescribingRegime As System.Data.DataTable

End Class
