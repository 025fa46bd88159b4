Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property producao402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_nao_validade502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_nao_validade502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade_validade502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade_validade502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qualidade502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qualidade502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_devoluçao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_devoluçao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao_produtos502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao_produtos502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rececao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rececao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_printer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_printer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_printer1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_printer1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_printer2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_printer2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registo_qualidade100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registo_qualidade1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registo_qualidade1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registo_qualidade150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property registo_qualidade1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
