namespace BrilaRo.My
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase
    {
        private static MySettings defaultInstance = (MySettings)global::System.Configuration.SettingsBase.Synchronized(new MySettings());

        public MySettings()
        {
        }

        public static MySettings Default { get { return defaultInstance; } }

        [global::System.Configuration.ApplicationScopedSettingAttribute(), global::System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\\SQLEXPRESS;Initial Catalog=TouchSalonSystem;Integrated Se" + "curity=True"), global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.ConnectionString), global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string TouchSalonSystemConnectionString { get { return (string)this["TouchSalonSystemConnectionString"]; } }
    }
}

namespace BrilaRo.My
{
    [global::Microsoft.VisualBasic.HideModuleNameAttribute(), global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::BrilaRo.My.MySettings Settings { get { return global::BrilaRo.My.MySettings.Default; } }
    }
}
