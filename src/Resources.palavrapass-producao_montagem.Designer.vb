Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property palavrapass501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("palavrapass501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property palavrapass502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("palavrapass502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pasta26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pasta26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pasta261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pasta261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pasta262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pasta262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pencil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pencil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pencil1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pencil1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pencil2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pencil2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pesquisar40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pesquisar40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pesquisar401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pesquisar401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pesquisar402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pesquisar402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property planeamento26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planeamento26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property planeamento261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planeamento261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property planeamento262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planeamento262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Posições() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Posições", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Posições1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Posições1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Posições2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Posições2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property previsualizar502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previsualizar502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera_2_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera_2_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera_2_401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera_2_401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera_2_402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera_2_402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primavera502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primavera502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro_disable502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro_disable502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property primeiro502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primeiro502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property procurar502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("procurar502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property produção_injeccao502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("produção_injeccao502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property producao_montagem502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("producao_montagem502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
