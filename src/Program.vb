''' <summary>
''' Starts Form1's message loop after enabling visual styles and, on .NET Core builds, system-aware
''' DPI scaling.
''' </summary>
Module Program
    <STAThread>
    Friend Sub Main(args As String())
#If NETCOREAPP Then
        Application.SetHighDpiMode(HighDpiMode.SystemAware)
#End If
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New Form1())
    End Sub
End Module
