Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("mirinex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 ACE inhibitor and angiotensin II receptor antagonist use.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfACE() As String
            Get
                Return ResourceManager.GetString("StrRtfACE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 HbA1c, eGFR and cholesterol results.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfBlood() As String
            Get
                Return ResourceManager.GetString("StrRtfBlood", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Height, weight, BMI and blood pressure.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfBMI() As String
            Get
                Return ResourceManager.GetString("StrRtfBMI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Diagnosis, locus of care and current treatment.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfDiagnosis() As String
            Get
                Return ResourceManager.GetString("StrRtfDiagnosis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Foot pulses, sensation and risk category.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfFeet() As String
            Get
                Return ResourceManager.GetString("StrRtfFeet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Trends of blood pressure, HbA1c and cholesterol.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfGraphs() As String
            Get
                Return ResourceManager.GetString("StrRtfGraphs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Smoking, alcohol, exercise and advice given.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfLifestyle() As String
            Get
                Return ResourceManager.GetString("StrRtfLifestyle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Management plan and medication review.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfManPlan() As String
            Get
                Return ResourceManager.GetString("StrRtfManPlan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Diabetes summary: the latest entry for each item.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfSummary() As String
            Get
                Return ResourceManager.GetString("StrRtfSummary", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs18 Urine protein testing and albumin excretion.\par}.
        '''</summary>
        Friend ReadOnly Property StrRtfUrine() As String
            Get
                Return ResourceManager.GetString("StrRtfUrine", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
