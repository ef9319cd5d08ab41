Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    'Cette classe a été générée automatiquement par la classe StronglyTypedResourceBuilder
    'à l'aide d'un outil, tel que ResGen ou Visual Studio.
    ''' <summary>
    '''   Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        '''   Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Acquisition.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        '''   Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''   les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property [On]() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("On", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property [Stop]() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stop", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property combo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("combo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Gb_drap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gb_drap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property fr_drap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fr_drap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Es_drap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Es_drap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property



        ''' <summary>
        '''   Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property PCRign7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PCRign7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à Pave.
        ''' </summary>
        Friend ReadOnly Property ObjectPointIDCore() As String
            Get
                Return ResourceManager.GetString("ObjectPointIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à  .
        ''' </summary>
        Friend ReadOnly Property ObjectPointIDGlue() As String
            Get
                Return ResourceManager.GetString("ObjectPointIDGlue", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _.
        ''' </summary>
        Friend ReadOnly Property OutputIDGlue() As String
            Get
                Return ResourceManager.GetString("OutputIDGlue", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL.
        ''' </summary>
        Friend ReadOnly Property OutputIDCore() As String
            Get
                Return ResourceManager.GetString("OutputIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à Analogique.
        ''' </summary>
        Friend ReadOnly Property OutputOutputAnalogField() As String
            Get
                Return ResourceManager.GetString("OutputOutputAnalogField", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à Double.
        ''' </summary>
        Friend ReadOnly Property AnalogField() As String
            Get
                Return ResourceManager.GetString("AnalogField", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à Boolean.
        ''' </summary>
        Friend ReadOnly Property VFData() As String
            Get
                Return ResourceManager.GetString("VFData", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à  : .
        ''' </summary>
        Friend ReadOnly Property InterfaceT_vb_9() As String
            Get
                Return ResourceManager.GetString("InterfaceT_vb_9", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL0.
        ''' </summary>
        Friend ReadOnly Property InputIDCoreOutputIDCore() As String
            Get
                Return ResourceManager.GetString("InputIDCoreOutputIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL1.
        ''' </summary>
        Friend ReadOnly Property OutputIDCoreInputIDCore() As String
            Get
                Return ResourceManager.GetString("OutputIDCoreInputIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL2.
        ''' </summary>
        Friend ReadOnly Property OutputIDCoreOutputIDCore() As String
            Get
                Return ResourceManager.GetString("OutputIDCoreOutputIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL3.
        ''' </summary>
        Friend ReadOnly Property InputIDCoreInputIDCore() As String
            Get
                Return ResourceManager.GetString("InputIDCoreInputIDCore", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL4.
        ''' </summary>
        Friend ReadOnly Property OutputIDCoreOutputIDCore2() As String
            Get
                Return ResourceManager.GetString("OutputIDCoreOutputIDCore2", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL5.
        ''' </summary>
        Friend ReadOnly Property InputIDCoreString() As String
            Get
                Return ResourceManager.GetString("InputIDCoreString", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL6.
        ''' </summary>
        Friend ReadOnly Property InputIDCoreString2() As String
            Get
                Return ResourceManager.GetString("InputIDCoreString2", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''   Recherche une chaîne localisée semblable à _SL7.
        ''' </summary>
        Friend ReadOnly Property InputIDCoreString3() As String
            Get
                Return ResourceManager.GetString("InputIDCoreString3", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
