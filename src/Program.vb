Module Program
    <STAThread>
    Friend Sub Main(args As String())
        ' These calls must run before any window exists, so keep them above Application.Run.
        Application.SetHighDpiMode(HighDpiMode.SystemAware)
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New Form1())
    End Sub
End Module
