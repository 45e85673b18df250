namespace WindowsApplication141.My {
    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
    [System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")]
    internal sealed class MySettings : System.Configuration.ApplicationSettingsBase {
        private static MySettings defaultInstance = (MySettings)(System.Configuration.SettingsBase.Synchronized(new MySettings()));
        public MySettings() {
        }
        public static MySettings Default {
            get {
                MySettings settings = defaultInstance;
                return settings;
            }
        }
        [System.Configuration.ApplicationScopedSetting]
        [System.Configuration.DefaultSettingValue("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=\\test.accdb")]
        [System.Configuration.SpecialSettingAttribute(System.Configuration.SpecialSetting.ConnectionString)]
        [System.Diagnostics.DebuggerNonUserCode]
        public string testConnectionString {
            get {
                string connectionString = ((string)(this["testConnectionString"]));
                return connectionString;
            }
        }
    }
    [Microsoft.VisualBasic.HideModuleName]
    [System.Diagnostics.DebuggerNonUserCode]
    internal static class MySettingsProperty {
        [System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static MySettings Settings {
            get {
                MySettings settings = MySettings.Default;
                return settings;
            }
        }
    }
}
