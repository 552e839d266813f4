''' <summary>
''' Prints the WIA property ID of each name given on the command line.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each name In args
            Dim known = False
            If [Enum].IsDefined(GetType(ItemPropertyName), name) Then
                Console.WriteLine("ItemPropertyName.{0} = {1}", name, CInt([Enum].Parse(Of ItemPropertyName)(name)))
                known = True
            End If
            If [Enum].IsDefined(GetType(DevicePropertyName), name) Then
                Console.WriteLine("DevicePropertyName.{0} = {1}", name, CShort([Enum].Parse(Of DevicePropertyName)(name)))
                known = True
            End If
            If Not known Then Console.WriteLine("{0}: no such WIA property name", name)
        Next
    End Sub
End Module
