Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editargrupos502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editargrupos502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eliminar40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eliminar40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eliminar401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eliminar401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property eliminar402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eliminar402", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Embalamentos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Embalamentos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Embalamentos1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Embalamentos1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Embalamentos2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Embalamentos2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property empty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("empty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property empty1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("empty1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property empty2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("empty2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_cliente502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_cliente502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda_fornecedor502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda_fornecedor502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encomenda502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encomenda502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter401", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter402", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enter502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enter502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos_maquinas502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos_maquinas502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos1001", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos1002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos1501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos1502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property equipamentos502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equipamentos502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estado_de_Documentos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estado_de_Documentos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estado_de_Documentos1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estado_de_Documentos1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estado_de_Documentos2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estado_de_Documentos2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estantes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estantes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estantes1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estantes1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Estantes2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Estantes2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excecao() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excecao", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excecao1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excecao1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excecao2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excecao2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expedicao_checklist100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expedicao_checklist100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
