// Stand-in for Desaware MachineLicense 4.0's ClientLicense: the per-resource licence client the Lanterex
// licensing code asks for the licence state, demo, installation and server time. This stand-in always refuses:
// it finds no licence (it reads and writes no licence file), reports no demo, accepts no install code, and its
// activation and internet-time servers never answer.
using System;
using System.Collections.Specialized;

namespace Desaware.MachineLicense40
{
    public class ClientLicense
    {
        private string _resourceName = string.Empty;

        /// <summary>Name of the licensed resource (module) this client checks.</summary>
        public string ResourceName
        {
            get { return _resourceName; }
            set { _resourceName = value ?? string.Empty; }
        }

        /// <summary>The application the licence is for; here the resource being checked.</summary>
        public string ApplicationName
        {
            get { return _resourceName; }
        }

        public string LicenseFilePath { get; set; }
        public bool DemoRequireInternet { get; set; }
        /// <summary>Server timeout in milliseconds.</summary>
        public int ServerTimeout { get; set; }
        /// <summary>Registration data sent with an installation and read back from a valid licence.</summary>
        public StringDictionary CustomData { get; set; }

        // State of the last verification: nothing is ever found.
        public bool Licensed { get; private set; }
        public bool DemoVersion { get; private set; }
        public bool DeferredLicense { get; private set; }
        public DateTime InstallationDate { get; private set; }
        public DateTime ExpirationDate { get; private set; }
        public string InstallationSerial { get; private set; }

        public ClientLicense()
        {
            InstallationSerial = string.Empty;
        }

        /// <summary>Verifies the licence of ResourceName. No licence is ever found.</summary>
        public ValidationStatus VerifyLicense(bool checkServer)
        {
            Licensed = false;
            DemoVersion = false;
            DeferredLicense = false;
            InstallationDate = default(DateTime);
            ExpirationDate = default(DateTime);
            InstallationSerial = string.Empty;
            return ValidationStatus.NoLicense;
        }

        /// <summary>Installs a licence from an install code: no code is valid here.</summary>
        public InstallErrorResults InstallLicense(string installCode, InstallationModes mode)
        {
            return InstallErrorResults.InvalidInstallCode;
        }

        /// <summary>Installs a demo: it needs the activation server, which never answers.</summary>
        public InstallErrorResults InstallDemo(InstallationModes mode)
        {
            return InstallErrorResults.ServerConnectionFailed;
        }

        /// <summary>Time of the activation server; it never answers, so the default date comes back.</summary>
        public DateTime GetActivationServerTime(int timeoutMilliseconds)
        {
            return default(DateTime);
        }

        /// <summary>Time from an internet time server; it never answers, so the default date comes back.</summary>
        public DateTime GetInternetTime(int timeoutMilliseconds)
        {
            return default(DateTime);
        }

        /// <summary>Decrypts the server data of a licence file; with no licence there is nothing to decrypt.</summary>
        public string GetEncryptedServerData(string applicationName, byte[] iv, string serverData)
        {
            return string.Empty;
        }

        /// <summary>Readable text for an installation result.</summary>
        public string GetResultDescription(InstallErrorResults result)
        {
            switch (result)
            {
                case InstallErrorResults.NoError: return "Nessun errore.";
                case InstallErrorResults.NoErrorDeferred: return "Installazione differita.";
                case InstallErrorResults.UserAbort: return "Operazione annullata dall'utente.";
                case InstallErrorResults.ServerConnectionFailed: return "Il server di attivazione non risponde.";
                case InstallErrorResults.CodeReuseProhibited: return "Il codice di attivazione è già stato usato.";
                case InstallErrorResults.DemoExpired: return "Il periodo di prova è scaduto.";
                case InstallErrorResults.PreviouslyInstalledSystem: return "Il sistema è già stato registrato.";
                case InstallErrorResults.InvalidInstallCode: return "Codice di attivazione non valido.";
                case InstallErrorResults.FileWriteFailed: return "Impossibile scrivere il file di licenza.";
                default: return result.ToString();
            }
        }
    }
}
