Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class lang
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IPCammanager.lang", GetType(lang).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Open Run Folder.
        '''</summary>
        Friend Shared ReadOnly Property Button3folder() As String
            Get
                Return ResourceManager.GetString("Button3folder", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Open Image Folder.
        '''</summary>
        Friend Shared ReadOnly Property ButtonIMGFolder() As String
            Get
                Return ResourceManager.GetString("ButtonIMGFolder", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Open Video Folder.
        '''</summary>
        Friend Shared ReadOnly Property ButtonVIDEOFolder() As String
            Get
                Return ResourceManager.GetString("ButtonVIDEOFolder", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Camera Settings.
        '''</summary>
        Friend Shared ReadOnly Property CameraSettings() As String
            Get
                Return ResourceManager.GetString("CameraSettings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Connect Camera.
        '''</summary>
        Friend Shared ReadOnly Property ConnectCam() As String
            Get
                Return ResourceManager.GetString("ConnectCam", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Connect Camera 2.
        '''</summary>
        Friend Shared ReadOnly Property ConnectCam2() As String
            Get
                Return ResourceManager.GetString("ConnectCam2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Device Settings.
        '''</summary>
        Friend Shared ReadOnly Property DeviceSettings() As String
            Get
                Return ResourceManager.GetString("DeviceSettings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Disconnect Camera.
        '''</summary>
        Friend Shared ReadOnly Property DisconnectCam() As String
            Get
                Return ResourceManager.GetString("DisconnectCam", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Ethernet parameters.
        '''</summary>
        Friend Shared ReadOnly Property EthParam() As String
            Get
                Return ResourceManager.GetString("EthParam", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Camera 1.
        '''</summary>
        Friend Shared ReadOnly Property GroupBoxcam1() As String
            Get
                Return ResourceManager.GetString("GroupBoxcam1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Camera 2.
        '''</summary>
        Friend Shared ReadOnly Property GroupBoxCam2() As String
            Get
                Return ResourceManager.GetString("GroupBoxCam2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Utilities for Camera 1.
        '''</summary>
        Friend Shared ReadOnly Property infoutilities() As String
            Get
                Return ResourceManager.GetString("infoutilities", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please install H264 decoder (Quartz DirectShow Filter)!
        '''  
        '''Go to http://msdn.microsoft.com/en-gb/library/windows/desktop/dd407254(v=vs.85).aspx
        '''.
        '''</summary>
        Friend Shared ReadOnly Property installH264dec() As String
            Get
                Return ResourceManager.GetString("installH264dec", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 1. Go to &quot;Camera Settings&quot; and change the Image Settings to your preference.
        '''
        '''2. Open a new run and connect the camera by clicking on &quot;Connect Camera&quot;.
        '''
        '''3. Adjust the settings if necessary.
        '''
        '''4. Setup Pressure Plates or select &quot;Trig by &quot; options.
        '''
        '''5. Click on &quot;Continuous Capture&quot;.
        '''
        '''Problem Solving
        '''- If no backlight appears, check your wiring.
        '''- If your camera does not respond, you might need to update Windows Networks Settings.
        '''  To do this for Windows 7, go to Startup&gt;Contr [rest of string was truncated]&quot;;.
        '''</summary>
        Friend Shared ReadOnly Property instructionchannel() As String
            Get
                Return ResourceManager.GetString("instructionchannel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to IP Address of Camera 1:.
        '''</summary>
        Friend Shared ReadOnly Property Label12IPaddress() As String
            Get
                Return ResourceManager.GetString("Label12IPaddress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Trigger Cam 2.
        '''</summary>
        Friend Shared ReadOnly Property Label13TriggerCam2() As String
            Get
                Return ResourceManager.GetString("Label13TriggerCam2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Select Screen linked to Camera 2.
        '''</summary>
        Friend Shared ReadOnly Property Label15SelectScreen() As String
            Get
                Return ResourceManager.GetString("Label15SelectScreen", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend Shared ReadOnly Property Label1COM() As String
            Get
                Return ResourceManager.GetString("Label1COM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend Shared ReadOnly Property Label2Bds() As String
            Get
                Return ResourceManager.GetString("Label2Bds", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Trigger Cam 1.
        '''</summary>
        Friend Shared ReadOnly Property Label5SelectTrigger() As String
            Get
                Return ResourceManager.GetString("Label5SelectTrigger", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Automatically generates INI file and AXIS cameras IP addresses. You may want to perform a few tests before launching the race.
        '''as it will try to scan the network for all Axis cameras, disconnects and then reconnects
        '''them, hoping the DHCP server will assign the same IP addresses as the previous§  time (they are fixed at first,
        '''but if disconnected for several hours they may be assigned new  adresses).
        '''.
        '''</summary>
        Friend Shared ReadOnly Property networkinfo() As String
            Get
                Return ResourceManager.GetString("networkinfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Open Serial Controller.
        '''</summary>
        Friend Shared ReadOnly Property showController() As String
            Get
                Return ResourceManager.GetString("showController", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Axis Cameras.
        '''</summary>
        Friend Shared ReadOnly Property tabpage1() As String
            Get
                Return ResourceManager.GetString("tabpage1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Analog Camera.
        '''</summary>
        Friend Shared ReadOnly Property tabpage2() As String
            Get
                Return ResourceManager.GetString("tabpage2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Stop listening.
        '''</summary>
        Friend Shared ReadOnly Property UDPdisconnect() As String
            Get
                Return ResourceManager.GetString("UDPdisconnect", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Start listening.
        '''</summary>
        Friend Shared ReadOnly Property UDPlisten() As String
            Get
                Return ResourceManager.GetString("UDPlisten", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
