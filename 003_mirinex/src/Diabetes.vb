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
    Friend WithEvents RCHbA1cStandard As RenneRio.RCvalue
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSCI As System.Windows.Forms.Button
    Friend WithEvents BtnPassword As System.Windows.Forms.Button
    Friend WithEvents BtnStatins As System.Windows.Forms.Button
    Friend WithEvents BtnAces As System.Windows.Forms.Button
    Friend WithEvents RcCEthnicity As RenneRio.RcCombo
    Friend WithEvents RcCSmokingStat As RenneRio.RcCombo
    Friend WithEvents RcCActivity As RenneRio.RcCombo
    Friend WithEvents RcCRRisk As RenneRio.RcCombo
    Friend WithEvents RcCLRisk As RenneRio.RcCombo
    Friend WithEvents RcCUrine As RenneRio.RcCombo
    Friend WithEvents RcCRAmp As RenneRio.RcCombo
    Friend WithEvents RcCLAmp As RenneRio.RcCombo
    Friend WithEvents RcCBlind As RenneRio.RcCombo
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

    Private TreatmentFlag As Boolean
    Private NonSmoker As Boolean
    Private Albuminuria As Boolean
    Private A2Use As Boolean

    Private Cholesterol As Boolean
    Private Systolic As Boolean
    Private Diastolic As Boolean
    Private DiastolicV As String
    Private WeightV As String
    Private BMIV As String
    Private AlcoholV As String
    Private eGFRV As String
    Private WaistV As String
    Private SerumCholV As String
    Private CreatinineV As String
    Private PCRV As String

    Private SmokingGroup As Boolean
    Private EthnicityGroup As Boolean
    Private DiagnosisGroup As Boolean
    Private LocusGroup As Boolean
    Private TreatmentGroup As Boolean
    Private RPulsesGroup As Boolean
    Private LSensationGroup As Boolean
    Private RSensationGroup As Boolean
    Private LRiskGroup As Boolean
    Private RRiskGroup As Boolean
    Private RatioGroup As Boolean
    Private ACEGroup As Boolean
    Private AngioGroup As Boolean

    'History

    Private RPulseNorm As Boolean
    Private LPulseAbnorm As Boolean
    Private RPulseAbnorm As Boolean
    Private LSensNorm As Boolean
    Private RSensNorm As Boolean
    Private RSensAbnorm As Boolean
    Private LModRisk As Boolean
    Private RModRisk As Boolean
    Private LHighRisk As Boolean
    Private RHighRisk As Boolean
    Private OldHbA1c As Boolean
    Private HbA1cGroup As Boolean
End Class
