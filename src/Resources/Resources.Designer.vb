Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  用於查詢當地語系化等的強型別資源類別，等等.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("my1013.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  覆寫目前執行緒的 CurrentUICulture 屬性，對象是所有
        '''  使用這個強型別資源類別的資源查閱。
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
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property UART() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UART", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property UnoPlay_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UnoPlay-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property UnoSmile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UnoSmile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property Quatavel_小圖示() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Quatavel_小圖示", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property 溫度計() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("溫度計", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property 黃國倫工作室() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("黃國倫工作室", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
