' Starts the desktop application: applies the skin settings, builds a database path and publishes
' it as DataDirectory, sets the editor localizer, then runs MainFRM.
Imports DevExpress.XtraEditors

Namespace FACTURAprj
Public Class Program

    <STAThread>
    Public Shared Sub Main()

        Dim p = ""

        'CODICE PER SKIN		
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "Metropolis"
        DevExpress.LookAndFeel.UserLookAndFeel.Default.UseWindowsXPTheme = False

        p = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        ' If either appSettings key is missing, Get returns Nothing and Path.Combine throws; a
        ' rooted setting value discards the parts before it.
        p = System.IO.Path.Combine(p, System.Configuration.ConfigurationManager.AppSettings.Get("FacturaDbPath"))
        p = System.IO.Path.Combine(p, System.Configuration.ConfigurationManager.AppSettings.Get("FacturaDbName"))
        ' This is set before any form opens so that connection strings using |DataDirectory|
        ' resolve to this path.
        AppDomain.CurrentDomain.SetData("DataDirectory", p)

        DevExpress.XtraEditors.Controls.Localizer.Active = New ItLocal

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New MainFRM())
    End Sub

End Class
End Namespace
