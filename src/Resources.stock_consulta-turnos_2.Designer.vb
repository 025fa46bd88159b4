Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_consulta502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_manutencao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_manutencao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock_movimento502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_movimento502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stock502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property subir_nivel26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("subir_nivel26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property subir_nivel261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("subir_nivel261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property subir_nivel262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("subir_nivel262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property terminarsessao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terminarsessao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Componente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Componente", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Componente1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Componente1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Componente2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Componente2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Documento() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Documento", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Documento1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Documento1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tipos_de_Documento2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tipos_de_Documento2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tiposciclo26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tiposciclo26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tiposciclo261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tiposciclo261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tiposciclo262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tiposciclo262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property top() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property top1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property top2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_desligado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_desligado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_desligado1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_desligado1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_desligado2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_desligado2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_ligado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_ligado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_ligado1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_ligado1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property touch_ligado2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("touch_ligado2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Trace() As String
            Get
                Return ResourceManager.GetString("Trace", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Trace1() As String
            Get
                Return ResourceManager.GetString("Trace1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trash_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trash_32x321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash_32x321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trash_32x322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash_32x322", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property turnos_2_1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turnos_2_1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
