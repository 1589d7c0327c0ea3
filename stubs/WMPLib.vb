' Stand-in for WMPLib, the COM type library of Windows Media Player, which can't be had here.
' MainForm implements IWMPCdrom and calls none of its members.
Namespace Global.WMPLib
    Public Interface IWMPCdrom
    End Interface
End Namespace
