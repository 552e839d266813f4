''' <summary>
''' Names the numeric property identifiers used to read and set imaging properties: one enum for
''' scanned items, one for the device itself. Both are Friend, so only this assembly can use them.
''' Callers use each value as an exact identifier, so renumbering a member would break it. Item
''' identifiers form two blocks: 4098–4120 for general item data and 6146–6161 for scan settings
''' such as resolution, extents, brightness and threshold.
''' </summary>
Friend Enum ItemPropertyName
    AccessRights = 4102
    BitsPerChannel = 4110
    BitsPerPixel = 4104
    Brightness = 6154
    BufferSize = 4118
    BytesPerLine = 4113
    ChannelsPerPixel = 4109
    ColorProfileName = 4120
    Compression = 4107
    Contrast = 6155
    CurrentIntent = 6146
    DataType = 4103
    Format = 4106
    FullItemName = 4099
    HorizontalResolution = 6147
    HorizontalExtent = 6151
    HorizontalStartPosition = 6149
    ItemFlags = 4101
    ItemName = 4098
    ItemSize = 4116
    LampWarmupTime = 6161
    MediaType = 4108
    NumberofLines = 4114
    PixelsPerLine = 4112
    Planar = 4111
    PhotometricInterpretation = 6153
    PreferredFormat = 4105
    VerticalExtent = 6152
    VerticalResolution = 6148
    VerticalStartPosition = 6150
    Threshold = 6159
End Enum

''' <summary>
''' Backed by Int16, whose maximum of 32767 is well above the largest value here, &amp;H1006 (4102).
''' </summary>
Friend Enum DevicePropertyName As Int16
    ''' <summary>
    ''' &amp;H1002 is 4098. This member, FullItemName, ItemFlags and AccessRights (&amp;H1006, 4102)
    ''' hold the same numbers as the matching ItemPropertyName members.
    ''' </summary>
    ItemName = &H1002
    FullItemName = 4099
    ItemFlags = 4101
    UniqueDeviceID = 2
    Manufacturer = 3
    Description = 4
    Type = 5
    Port = 6
    Name = 7
    Server = 8
    RemoteDeviceID = 9
    UIClassID = 10
    HardwareConfiguration = 11
    BaudRate = 12
    STIGenericCapabilities = 13
    WIAVersion = 14
    DriverVersion = 15
    PnPIDString = 16
    STIDriverVersion = 17
    ''' <summary>
    ''' These hex values are decimal 3074 and 3075. They sit apart from the low-numbered device
    ''' identifiers 2–17.
    ''' </summary>
    HorizontalBedSize = &HC02
    VerticalBedSize = &HC03
    AccessRights = &H1006
    HorizontalOpticalResolution = &HC12
    VerticalOpticalResolution = &HC13
    FirmwareVersion = &H402
    MaxScanTime = &HC17
End Enum
