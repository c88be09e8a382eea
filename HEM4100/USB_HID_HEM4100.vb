''' <summary>
''' The USB link of this part's controllers (SmartGenHEM.USB_HID).
''' </summary>
Public Class USB_HID_HEM4100
    Inherits USB_HID
End Class
