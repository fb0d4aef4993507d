' Stand-in for the USB-HID driver class USB_HID_4000N.
