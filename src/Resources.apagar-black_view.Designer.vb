Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apagar502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem_movimento502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem_movimento502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armazem502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armazem502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos_gestao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos_gestao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property artigos502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("artigos502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ativar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ativar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ativar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ativar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ativar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ativar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property atualizar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("atualizar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property atualizar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("atualizar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property atualizar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("atualizar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca_disable502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca_disable502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balanca502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balanca502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_folder_open() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_folder_open", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_folder_open1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_folder_open1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_folder_open2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_folder_open2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_go_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_go_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_go_up1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_go_up1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_go_up2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_go_up2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_view_refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_view_refresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_view_refresh1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_view_refresh1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_view_refresh2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_view_refresh2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
