Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_devolucao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_devolucao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_localizacao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_localizacao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exportar502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exportar502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eye() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eye", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eye1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eye1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eye2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eye2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fechar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fechar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fechar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fechar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fechar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fechar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaopermissao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaopermissao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gestaoutilizador501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gestaoutilizador501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
