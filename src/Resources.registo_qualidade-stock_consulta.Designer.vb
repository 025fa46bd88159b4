Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property registo_qualidade1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_qualidade502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_qualidade502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property registo_quantidade502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registo_quantidade502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property remove_group() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_group", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property remove_group1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_group1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property remove_group2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_group2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sair502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sair502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search___destros() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search___destros", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search___destros1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search___destros1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search___destros2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search___destros2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search_pequeno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_pequeno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search_pequeno1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_pequeno1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search_pequeno2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_pequeno2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property search2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte_disable502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte_disable502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguinte502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("seguinte502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property selec_impressora502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selec_impressora502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta1502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta1502", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stock_consulta501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_consulta501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
