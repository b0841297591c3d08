Namespace WMPLib
''' <summary>
'''_WMPOCXEvents_PlayStateChangeEventHandler 
''' </summary>
<System.Runtime.InteropServices.TypeIdentifier("6bf52a50-394a-11d3-b153-00c04f79faa6", "WMPLib._WMPOCXEvents_PlayStateChangeEventHandler")> _
Public Delegate Sub _WMPOCXEvents_PlayStateChangeEventHandler(<System.Runtime.InteropServices.In> ByVal NewState As Integer)
End Namespace
