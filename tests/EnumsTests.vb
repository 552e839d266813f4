''' <summary>
''' Pins ItemPropertyName and DevicePropertyName members to fixed numeric IDs, and checks that
''' DevicePropertyName is backed by Short.
''' </summary>
Public Class EnumsTests
    <Fact>
    Public Sub ItemPropertyNameKeepsWiaIds()
        Assert.Equal(4098, CInt(ItemPropertyName.ItemName))
        Assert.Equal(6147, CInt(ItemPropertyName.HorizontalResolution))
        Assert.Equal(6154, CInt(ItemPropertyName.Brightness))
    End Sub

    <Fact>
    Public Sub DevicePropertyNameKeepsWiaIdsInInt16()
        Assert.Equal(GetType(Short), [Enum].GetUnderlyingType(GetType(DevicePropertyName)))
        Assert.Equal(3S, CShort(DevicePropertyName.Manufacturer))
        Assert.Equal(3074S, CShort(DevicePropertyName.HorizontalBedSize))
        ' ItemName must carry the same ID in both enums; both sides widen to Integer because the
        ' underlying types differ.
        Assert.Equal(CInt(ItemPropertyName.ItemName), CInt(DevicePropertyName.ItemName))
    End Sub
End Class
