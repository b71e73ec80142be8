Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  En starkt typad resursklass för att söka upp lokaliserade strängar osv.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returnerar den cachelagrade ResourceManager -instansen som används av den här klassen.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DataStopp_INSTALLER.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Åsidosätter åtkomstmetoden CurrentUICulture för den aktuella tråden för alla
        '''  resursuppslagningar med hjälp av den här starkt typade resursklassen.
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
        '''  Letar upp en lokaliserad resurs av typen System.Byte[].
        '''</summary>
        Friend ReadOnly Property DataStopp() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DataStopp", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Letar upp en lokaliserad resurs av typen System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Designfloat_high_detail_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Designfloat-high-detail-128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Letar upp en lokaliserad resurs av typen System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Namnlös() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Namnlös", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
