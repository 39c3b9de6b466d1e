Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RenderMoodifier.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Public ReadOnly Property CanyonDay() As String
            Get
                Return ResourceManager.GetString("CanyonDay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CanyonNight() As String
            Get
                Return ResourceManager.GetString("CanyonNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CanyonSunrise() As String
            Get
                Return ResourceManager.GetString("CanyonSunrise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CanyonSunset() As String
            Get
                Return ResourceManager.GetString("CanyonSunset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StadiumDay() As String
            Get
                Return ResourceManager.GetString("StadiumDay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StadiumNight() As String
            Get
                Return ResourceManager.GetString("StadiumNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StadiumSunrise() As String
            Get
                Return ResourceManager.GetString("StadiumSunrise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StadiumSunset() As String
            Get
                Return ResourceManager.GetString("StadiumSunset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormLandDay() As String
            Get
                Return ResourceManager.GetString("StormLandDay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormLandNight() As String
            Get
                Return ResourceManager.GetString("StormLandNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormLandSunrise() As String
            Get
                Return ResourceManager.GetString("StormLandSunrise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormLandSunset() As String
            Get
                Return ResourceManager.GetString("StormLandSunset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormWaterDay() As String
            Get
                Return ResourceManager.GetString("StormWaterDay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormWaterNight() As String
            Get
                Return ResourceManager.GetString("StormWaterNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormWaterSunrise() As String
            Get
                Return ResourceManager.GetString("StormWaterSunrise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property StormWaterSunset() As String
            Get
                Return ResourceManager.GetString("StormWaterSunset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ValleyDay() As String
            Get
                Return ResourceManager.GetString("ValleyDay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ValleyNight() As String
            Get
                Return ResourceManager.GetString("ValleyNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ValleySunrise() As String
            Get
                Return ResourceManager.GetString("ValleySunrise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ValleySunset() As String
            Get
                Return ResourceManager.GetString("ValleySunset", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
