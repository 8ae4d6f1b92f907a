Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Trieda prostriedku pre vyhľadávanie lokalizovaných reťazcov a pod.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Vráti triede ResourceManager zobrazenie použité v tejto triede.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ControlComponent_Daldevo2015.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Prepísať vlastnosť aktuálneho vlákna CurrentUICulture na všetky
        '''  vyhľadávania prostriedkov pomocou tejto silne napísanej triedy prostriedkov.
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
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_back_16xLG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_back_16xLG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_Forward_16xLG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_Forward_16xLG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_Next_16xLG_color() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_Next_16xLG_color", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_previous_16xLG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_previous_16xLG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property KOHUTPNE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KOHUTPNE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zavazia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zavazia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zavazia1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zavazia1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zavazia2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zavazia2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Vyhľadá prispôsobený prostriedok typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zavazia3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zavazia3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
