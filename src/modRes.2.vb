Imports System.Runtime.InteropServices

''' <summary>
''' Win32 declarations for drawing, window placement and display modes.
''' </summary>
Partial Module modRes


    Public Declare Function BitBlt Lib "gdi32.dll" (ByVal hDestDC As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer

    ''' <summary>
    ''' Length must hold the structure's byte size before the structure is passed to the window
    ''' placement calls.
    ''' </summary>
    Public Structure WINDOWPLACEMENT
        Dim Length As Integer
        Dim Flags As Integer
        Dim ShowCmd As Integer
        Dim ptMinPosition As POINTAPI
        Dim ptMaxPosition As POINTAPI
        Dim rcNormalPosition As RECT
    End Structure

    ''' <summary>
    ''' dwVerInfoSize must hold the structure's byte size before the system fills the structure.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> Public Structure OSVERSIONINFO
        Dim dwVerInfoSize As Integer  ' Size
        Dim dwMajorVersion As Integer
        Dim dwMinorVersion As Integer ' Version
        Dim dwBuildNumber As Integer  ' Build Number
        Dim dwPlatformID As Integer   ' Operating System
        Dim szCSDVersion As String    ' Service Pack Info
    End Structure

#Region " Change Display resolution "
    <StructLayout(LayoutKind.Sequential)>
    Public Structure POINTAPI
        Dim x As Integer
        Dim y As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

    ''' <summary>
    ''' dmSize must hold the structure's byte size before EnumDisplaySettings or
    ''' ChangeDisplaySettings reads it.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure DEVMODE
        'Name of the display device.
        <VBFixedString(32), MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> Public dmDeviceName As Char()

        'Reserved for system use.
        Dim dmSpecVersion As Short

        'Reserved for system use.
        Dim dmDriverVersion As Short

        'The size of the structure in bytes.
        Dim dmSize As Short

        'Reserved for system use.
        Dim dmDriverExtra As Short

        'Can be one or more of the following values:

        Const DM_BITSPERPEL = &H40000
        ''' <summary>
        ''' These flags are ORed into dmFields to say which fields ChangeDisplaySettings applies.
        ''' For example DM_PELSWIDTH Or DM_PELSHEIGHT gives &amp;H180000 and changes only the
        ''' resolution.
        ''' </summary>
        Const DM_PELSWIDTH = &H80000
        Const DM_PELSHEIGHT = &H100000
        Const DM_DISPLAYFLAGS = &H200000
        Const DM_DISPLAYFREQUENCY = &H400000

        'Identifies the fields in the structure that are initialized and 
        'that the display driver will use. 
        Dim dmFields As Integer

        Dim dmPosition As POINTAPI

        'The orientation of the display.
        Dim dmDisplayOrientation As Integer

        'How a lower resolution is shown on a fixed-resolution display. 
        Dim dmDisplayFixedOutput As Integer

        'Colour or monochrome printing; not used by a display.
        Dim dmColor As Short

        'Not used; must be zero.
        Dim dmDuplex As Short

        'Not used; must be zero.
        Dim dmYResolution As Short

        'Not used; must be zero.
        Dim dmTTOption As Short

        'Not used; must be zero.
        Dim dmCollate As Short

        'Name of the paper form; not used by a display.
        <VBFixedString(32), MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> Public dmFormName As Char()

        'Pixels per logical inch.
        Dim dmLogPixels As Short

        'Bitmap depth
        Dim dmBitsPerPel As Integer

        'Width of the display in pixels.
        Dim dmPelsWidth As Integer

        'Height of the display in pixels.
        Dim dmPelsHeight As Integer

        'Indicates the display mode.
        Dim dmDisplayFlags As Integer

        'The frequency, in hertz (cycles per second),of the display device
        'in a particular mode.
        Dim dmDisplayFrequency As Integer

        'Not used; must be zero.
        Dim dmICMMethod As Integer
        Dim dmICMIntent As Integer
        Dim dmMediaType As Integer
        Dim dmDitherType As Integer
        Dim dmReserved1 As Integer
        Dim dmReserved2 As Integer
        Dim dmPanningWidth As Integer
        Dim dmPanningHeight As Integer
    End Structure

    'Changes the display settings to those specified in a DEVMODE structure. 
    <DllImport("User32.dll", SetLastError:=True)>
    Public Function ChangeDisplaySettings(ByRef lpDevMode As DEVMODE, ByVal dwFlags As Int32) As Int32
    End Function

    'Retrieves information about one of the graphics modes for a display device. 
    <DllImport("User32.dll", SetLastError:=True)>
    Public Function EnumDisplaySettings(ByVal deviceName As String, ByVal modeNum As Int32, ByRef devMode As DEVMODE) As Int32
    End Function
#End Region


End Module
