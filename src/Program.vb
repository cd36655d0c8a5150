Module Program
    <STAThread>
    Friend Sub Main(args() As String)
        ' High DPI and visual settings
#If NETCOREAPP Then
        Application.SetHighDpiMode(HighDpiMode.SystemAware)
#End If
        Application.EnableVisualStyles()
        ' Must be called before the first window is created, or it throws.
        Application.SetCompatibleTextRenderingDefault(False)

        ' Run the application
        Application.Run(New Form1())
    End Sub
End Module
