' This part of the mFrmMT1201 form declares two records. XmlData holds 40 string settings, and 項目
' describes one input item with a name, level, tag, line, four positions, a control index and
' other fields. It also defines sub最後のテキスト, which scans the form's item table to raise
' gintLastWelvolor. Option Strict Off lets this file use implicit narrowing conversions and late
' binding. The My.Resources module builds a ResourceManager for MT1201.Resources on first use and
' keeps it, and My.Settings returns a single shared settings instance.
Option Strict Off
Option Explicit On 

Imports cntFkeyPanel86

Partial Public Class mFrmMT1201
    Inherits System.Windows.Forms.Form

    'データセット構造体
    Structure XmlData
        ''' <summary>
        ''' Every field is a String, including the numbering and line-count fields, so any numeric
        ''' use needs a conversion where the value is read.
        ''' </summary>
        Dim Xml名称 As String
        Dim Xml会社番号 As String
        Dim Xml会社名 As String
        Dim Xml郵便番号 As String
        Dim Xml住所1 As String
        Dim Xml住所2 As String
        Dim Xml電話番号 As String
        Dim XmlFAX As String
        Dim Xml元号名 As String
        Dim Xml暦差 As String
        Dim Xml締日 As String
        Dim Xml期首 As String
        Dim Xml発注連番 As String
        Dim Xml仕入連番 As String
        Dim Xmlタグ連番 As String
        Dim Xml移動連番 As String
        Dim Xml売上連番 As String
        Dim Xml請求連番 As String
        Dim Xml棚卸連番 As String
        Dim Xmlロス破棄 As String
        ''' <summary>
        ''' The eight price settings are separate fields rather than an array, so code must name
        ''' each one.
        ''' </summary>
        Dim Xml価格設定1 As String
        Dim Xml価格設定2 As String
        Dim Xml価格設定3 As String
        Dim Xml価格設定4 As String
        Dim Xml価格設定5 As String
        Dim Xml価格設定6 As String
        Dim Xml価格設定7 As String
        Dim Xml価格設定8 As String
        Dim Xml自動更新開始時間 As String
        Dim Xmlジャーナル場所 As String
        Dim Xml入力禁止日_仕入 As String
        Dim Xml入力禁止日_売上 As String
        Dim Xml総額表示端数処理 As String
        Dim Xml発注伝票行数 As String
        Dim Xml特売売価限度 As String
        Dim Xml仕入伝票行数 As String
        Dim Xml移動伝票行数 As String
        Dim Xml売上伝票行数 As String
        Dim Xml棚卸伝票行数 As String
        Dim Xml複数税率 As String
    End Structure

    '項目
    Structure 項目
        ''' <summary>
        ''' Instances live in mudt項目Data, whose index matches mbln有効. sub最後のテキスト reads only
        ''' mintIndex from them.
        ''' </summary>
        Dim mstrName As String
        Dim mintLevel As Integer
        Dim mintTag As Integer
        Dim mintLine As Integer
        Dim mintPos1 As Integer
        Dim mintPos2 As Integer
        Dim mintPos3 As Integer
        Dim mintPos4 As Integer
        Dim mintIndex As Integer
        Dim mintTabStop As Integer
        Dim mintHome As Integer
        Dim mstrNewSet As String
        Dim mstrMemo1 As String
        Dim mstrMemo2 As String
    End Structure

    ''' <summary>
    ''' Raises gintLastWelvolor to the largest mintIndex among enabled items 2 through mintMax_項目.
    ''' Items 0 and 1 are never looked at, and nothing runs when mintMax_項目 is below 2. The global
    ''' is never lowered, so a larger value left from before stays. Example: enabled items with
    ''' mintIndex 5, 9 and 7, starting from 0, leave 9.
    ''' </summary>
    Private Sub sub最後のテキスト()
        Dim lngIndex As Integer
        For lngIndex = 2 To mintMax_項目
            ' A disabled item is skipped even if its mintIndex is larger.
            If mbln有効(lngIndex) Then
                ' The test is strictly less-than, so an item whose mintIndex equals the current
                ' value changes nothing.
                If gintLastWelvolor < mudt項目Data(lngIndex).mintIndex Then
                    gintLastWelvolor = mudt項目Data(lngIndex).mintIndex
                End If
            End If
        Next
    End Sub

End Class

Namespace My.Resources
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' This stays Nothing until ResourceManager is first read, and is then reused for every
        ''' later read.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' This stays Nothing until Culture is assigned; the getter returns whatever was stored.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The manager is built from the base name MT1201.Resources and the assembly
                    ' containing Resources, so resources are looked up in this program's own
                    ' assembly.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MT1201.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' The setter only stores the value and does no lookup or validation.
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace

Namespace My
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' A single instance is created with the class and wrapped by
        ''' ApplicationSettingsBase.Synchronized, so access to its settings goes through a lock.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                ' Each call returns the same wrapped instance.
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MT1201.My.MySettings
            Get
                ' My.Settings returns MySettings.Default, so both names refer to the one shared
                ' instance.
                Return Global.MT1201.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
