''' <summary>
''' Prints the size or length of a few fixed resources and the connection-string setting. It then
''' looks up each command-line argument by name through the resource manager, using the current
''' resource culture, and reports the runtime type with a pixel size, byte count or character
''' length.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim logo As Bitmap = My.Resources.LogoPrincipal
        Console.WriteLine("LogoPrincipal: Bitmap {0}x{1}", logo.Width, logo.Height)
        Dim plus As Icon = My.Resources._1482252237_Plus
        Console.WriteLine("_1482252237_Plus: Icon {0}x{1}", plus.Width, plus.Height)
        Console.WriteLine("Trace: ""{0}""", My.Resources.Trace)
        Console.WriteLine("digital_7: {0} bytes", My.Resources.digital_7.Length)
        Console.WriteLine("Connection string: {0}", My.Settings.BeProd_BELVADORConnectionString)

        For Each name As String In args
            ' GetObject returns Nothing for an unknown name, and the first branch reports that
            ' instead of failing.
            Dim obj As Object = My.Resources.ResourceManager.GetObject(name, My.Resources.Culture)
            If obj Is Nothing Then
                Console.WriteLine("{0}: no such resource", name)
            ElseIf TypeOf obj Is Image Then
                Console.WriteLine("{0}: {1} {2}x{3}", name, obj.GetType().Name, CType(obj, Image).Width, CType(obj, Image).Height)
            ElseIf TypeOf obj Is Icon Then
                Console.WriteLine("{0}: {1} {2}x{3}", name, obj.GetType().Name, CType(obj, Icon).Width, CType(obj, Icon).Height)
            ElseIf TypeOf obj Is Byte() Then
                Console.WriteLine("{0}: {1} {2} bytes", name, obj.GetType().Name, CType(obj, Byte()).Length)
            Else
                ' Anything that is not an image, icon or byte array is read as text, so a string
                ' resource such as Trace prints its character count.
                Console.WriteLine("{0}: {1} {2} characters", name, obj.GetType().Name, CStr(obj).Length)
            End If
        Next
    End Sub

End Module
