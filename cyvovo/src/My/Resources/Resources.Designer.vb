Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("cyvovo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _14x14__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14x14__2_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property Amnesty() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Amnesty", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property BBV() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("BBV", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bullet_ball_red__4_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bullet_ball_red__4_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bullet_ball_yellow__7_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bullet_ball_yellow__7_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property CarePlan() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CarePlan", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property Childp() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Childp", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property Christo() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Christo", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property DRPSCriteria() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DRPSCriteria", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property DRPsReferral() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DRPsReferral", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property DrugDiary() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DrugDiary", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property FamilyAssessForm() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("FamilyAssessForm", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property green_tick__3_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("green_tick__3_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property HepABGuidelines() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("HepABGuidelines", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property lo_christo_template() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("lo_christo_template", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property lo_recovery_plan_template() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("lo_recovery_plan_template", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property MethadoneSafety() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MethadoneSafety", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property NESContract() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("NESContract", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Paperclip_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Paperclip_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property SMR_advice() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SMR_advice", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfChristo() As String
            Get
                Return ResourceManager.GetString("StrRtfChristo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfHep() As String
            Get
                Return ResourceManager.GetString("StrRtfHep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfHR() As String
            Get
                Return ResourceManager.GetString("StrRtfHR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfMonitoring() As String
            Get
                Return ResourceManager.GetString("StrRtfMonitoring", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfNewPat() As String
            Get
                Return ResourceManager.GetString("StrRtfNewPat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfSMR24() As String
            Get
                Return ResourceManager.GetString("StrRtfSMR24", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Zeichenfolge, die {\rtf1\ansi\ansicpg1252\uc1\htmautsp\deff0{\fonttbl{\f0\fswiss\fcharset0 Arial;}{\f1\fcharset0 Arial;}}
        '''{\colortbl ;\red0\green0\blue255;}
        '''\deflin [ähnelt].
        '''</summary>
        Friend ReadOnly Property StrRtfSummary() As String
            Get
                Return ResourceManager.GetString("StrRtfSummary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Friend ReadOnly Property TreatmentAgreement() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("TreatmentAgreement", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace
