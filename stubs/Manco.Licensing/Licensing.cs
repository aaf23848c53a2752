// Stand-in for the Manco.Licensing licence library, whose licence server cannot be had: it always refuses.
using System;
using System.Reflection;
using System.Web;

namespace Manco.Licensing
{
    public enum ProtectedStorage { None }

    public interface ILicenseKeyProvider
    {
        bool BypassExpirationCheck { get; }
        bool BypassSignatureForEmbedded { get; }
        bool EmbeddedOnly { get; }
        HttpServerUtility HttpServer { get; set; }
        string LicenseFileName { get; }
        string LicenseKey { get; }
        string LicenseParameters { get; }
        ProtectedStorage ProtectedStorage { get; }
        int ServiceIndex { get; }
        bool UseMachineKeyStore { get; }
    }

    /// <summary>Grants a licence that is never valid: without the vendor's server no key can be checked.</summary>
    public class LicenseProvider : System.ComponentModel.LicenseProvider
    {
        public override System.ComponentModel.License GetLicense(System.ComponentModel.LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            var keys = instance as ILicenseKeyProvider;
            return new License(type == null ? "" : type.FullName, keys == null ? "" : keys.LicenseKey);
        }
    }

    public class License : System.ComponentModel.License
    {
        const string NoServer = "no licence server can be reached, so no licence can be validated";
        readonly string key;
        string reason = NoServer;

        public License(string name, string key) { LicenseName = name; this.key = key ?? ""; }

        public override string LicenseKey => key;
        public string LicenseName { get; }
        public Assembly CallingAssembly { get; set; }
        public Assembly LicensedAssembly { get; set; }
        public HttpServerUtility HttpServer { get; set; }
        public bool IsValid => false;
        public bool IsEvaluation => false;
        public bool IsExpired => false;
        public bool HasExpiration => false;
        public int DaysLeft => 0;
        public string IllegalValidator => reason;

        /// <summary>An unlock key would need the server to be checked: it is refused.</summary>
        public string UnlockKey { set { reason = "unlock key refused: " + NoServer; } }

        public override void Dispose() { }
    }
}
