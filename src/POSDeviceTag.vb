''' <summary>
''' Goes with a POS for .NET device that a till form holds (the receipt printer, the scale, the
''' scanner): posCommon is that device as PosCommon, through which the form claims, enables and
''' releases it whatever kind of device it is.
''' </summary>
Friend Class POSDeviceTag
    Friend posCommon As Microsoft.PointOfService.PosCommon
End Class
