Imports System.Runtime.InteropServices

''' <summary>
''' The display-mode declarations in modRes, as EnumDisplaySettings and ChangeDisplaySettings
''' marshal them.
''' </summary>
<TestFixture>
Public Class DisplayModeTests

    <Test>
    Public Sub DevModeMarshalsAsTheNativeAnsiLayout()
        Assert.AreEqual(156, Marshal.SizeOf(GetType(DEVMODE)))
        Assert.AreEqual(36, Marshal.OffsetOf(GetType(DEVMODE), "dmSize").ToInt32())
        Assert.AreEqual(108, Marshal.OffsetOf(GetType(DEVMODE), "dmPelsWidth").ToInt32())
    End Sub

End Class
