using System;

namespace AsciiToBinary.My
{
    /// <summary>
    ///   The library's settings class, reached through MySettingsProperty.Settings; it holds no settings.
    /// </summary>
    internal sealed class MySettings : System.Configuration.ApplicationSettingsBase
    {
        private static MySettings defaultInstance =
            (MySettings)System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings());

        public static MySettings Default
        {
            get
            {
                return defaultInstance;
            }
        }
    }
}
