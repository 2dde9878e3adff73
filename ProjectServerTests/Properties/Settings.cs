/*
 * Exposes three application-scoped web service URL settings through one shared, synchronized
 * settings object. Each property reads its value by key from the ApplicationSettingsBase indexer,
 * which falls back to the attribute default when configuration supplies no value. No setters
 * exist, so code reads these values but cannot change them.
 */
namespace ProjectServerTests.Properties {
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")]
    internal sealed class Settings : global::System.Configuration.ApplicationSettingsBase {
        
        /// <summary>
        /// Synchronized wraps the instance in a thread-safe wrapper, so every caller of Default
        /// shares one object that is built when the class is first used.
        /// </summary>
        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));
        
        public static Settings Default {
            get {
                return defaultInstance;
            }
        }
        
        /// <summary>
        /// Application scope means the value comes from the application configuration rather than
        /// per-user settings, and WebServiceUrl marks it as a service address.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("http://projectserver.example/_vti_bin/psi/loginwindows.asmx")]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.WebServiceUrl)]
        public string ProjectServer2007Tests_loginWS_LoginWindows {
            get {
                // The key must equal the property name, because the indexer looks up the setting
                // by that name.
                return ((string)(this["ProjectServer2007Tests_loginWS_LoginWindows"]));
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("http://projectserver.example/_vti_bin/psi/project.asmx")]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.WebServiceUrl)]
        public string ProjectServer2007Tests_projectWS_Project {
            get {
                // Same lookup as the login setting, keyed by this property's name.
                return ((string)(this["ProjectServer2007Tests_projectWS_Project"]));
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("http://projectserver.example/_vti_bin/psi/queuesystem.asmx")]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.WebServiceUrl)]
        public string ProjectServer2007Tests_queueWS_QueueSystem {
            get {
                // Same lookup again, keyed by this property's name.
                return ((string)(this["ProjectServer2007Tests_queueWS_QueueSystem"]));
            }
        }
    }
}
