' 替身：读卡器的设备通知。此处没有读卡器设备，本类只让程序的代码能编译运行，不做任何事。
Public Class DeviceNotify
End Class
