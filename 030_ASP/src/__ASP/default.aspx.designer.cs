namespace __ASP {
    
    
    /// <summary>
    /// FastObjectFactory_app_web_default_aspx_f64bbc39 class.
    /// </summary>
    internal class FastObjectFactory_app_web_default_aspx_f64bbc39 {
        
        private FastObjectFactory_app_web_default_aspx_f64bbc39() {
        }
        
        /// <summary>
        /// Create_ASP_admin_systemsettings_default_aspx method.
        /// </summary>
        public static object Create_ASP_admin_systemsettings_default_aspx() {
            return new ASP.admin_systemsettings_default_aspx();
        }
    }
}
