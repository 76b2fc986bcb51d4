Imports SKINPPDOTNETLib

Module Startup
    <STAThread()> _
    Sub Main()
        Dim form As New AllControlsTest()
        ' SkinPPObj must be set before Run, since Load reads it.
        form.SkinPPObj = New SkinPPDotNetClass()
        Application.Run(form)
    End Sub
End Module
