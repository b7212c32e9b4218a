/*
 * Provides one shared settings object for the splitter, created when the class is first
 * initialized and read through the static Default property.
 */
namespace C1.Web.C1WebSplitter.Properties {
    
    
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0" +
        ".0.0")]
    internal sealed class WebSplitterSettings : global::System.Configuration.ApplicationSettingsBase {
        
        public static WebSplitterSettings Default {
            get {
                return defaultInstance;
            }
        }
        
        /// <summary>
        /// Synchronized wraps the new instance so that property access from several threads is
        /// serialized.
        /// </summary>
        private static WebSplitterSettings defaultInstance = ((WebSplitterSettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new WebSplitterSettings())));
    }
}
