// The part's settings class (My.Settings), which its MySettingsProperty reads; the part holds no setting.
using System.Configuration;

namespace PREActualizarAlVenta.My
{
	internal sealed class MySettings : ApplicationSettingsBase
	{
		private static readonly MySettings defaultInstance = (MySettings)Synchronized(new MySettings());

		public static MySettings Default
		{
			get { return defaultInstance; }
		}
	}
}
