Module Program
    <STAThread>
    Friend Sub Main(args() As String)
        ' High DPI and visual settings
        Application.SetHighDpiMode(HighDpiMode.SystemAware)
        Application.EnableVisualStyles()
        ' Must be called before the first window is created, or it throws.
        Application.SetCompatibleTextRenderingDefault(False)

        ' Run the application
        Application.Run(New Form1())
    End Sub
End Module
