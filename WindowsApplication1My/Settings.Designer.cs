namespace WindowsApplication1.My
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : System.Configuration.ApplicationSettingsBase
    {
        private static MySettings defaultInstance = ((MySettings)(System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));
        public MySettings()
        {
        }
        public static MySettings Default
        {
            get => defaultInstance;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [System.Configuration.ApplicationScopedSettingAttribute()]
        [System.Configuration.SpecialSettingAttribute(System.Configuration.SpecialSetting.ConnectionString)]
        [System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=Admin;Integrated Security=True")]
        public string AdminConnectionString
        {
            get => ((string)(this["AdminConnectionString"]));
        }

        [System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=AnteAdministrator;Integrated Security=True")]
        [System.Configuration.SpecialSettingAttribute(System.Configuration.SpecialSetting.ConnectionString)]
        [System.Configuration.ApplicationScopedSettingAttribute()]
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string AnteAdministratorConnectionString
        {
            get => ((string)(this["AnteAdministratorConnectionString"]));
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [System.Configuration.SpecialSettingAttribute(System.Configuration.SpecialSetting.ConnectionString)]
        [System.Configuration.ApplicationScopedSettingAttribute()]
        [System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=NursesDB;Integrated Security=True")]
        public string NursesDBConnectionString
        {
            get => ((string)(this["NursesDBConnectionString"]));
        }
    }

    [Microsoft.VisualBasic.HideModuleNameAttribute()]
    [System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MySettingsProperty
    {
        [System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static MySettings Settings
        {
            get => MySettings.Default;
        }
    }
}
