// Stand-in for the printer driver's COM server (ProgId eDocPort.Port): its printers are the CUPS
// queues on the stand-in backend (stubs/cups/edocport), whose job folders it watches for events.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using System.Xml.Linq;

namespace EDocPort {

    [System.Runtime.InteropServices.ProgId("eDocPort.Port")]
    public class PortClass : Port {

        const string Backend = "edocport:";

        // Printer names and their job folders, from the device URIs that lpstat -v lists.
        readonly List<KeyValuePair<string, string>> printers = new List<KeyValuePair<string, string>>();
        readonly SynchronizationContext context = SynchronizationContext.Current;
        readonly HashSet<string> seen = new HashSet<string>();
        readonly Timer timer;
        string printerName, docName;
        int jobId;
        string[] files = new string[0];

        public event _IPortEvents_OnStartDocPortEventHandler OnStartDocPort;
        public event _IPortEvents_OnEndDocPortEventHandler OnEndDocPort;

        public PortClass() {
            ProcessStartInfo info = new ProcessStartInfo("lpstat", "-v") { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true };
            info.EnvironmentVariables["LANG"] = "C";
            try {
                using (Process lpstat = Process.Start(info)) {
                    string line;
                    while ((line = lpstat.StandardOutput.ReadLine()) != null) {
                        // device for NAME: URI
                        int colon = line.IndexOf(": ");
                        if (!line.StartsWith("device for ") || colon < 0) continue;
                        string uri = line.Substring(colon + 2).Trim();
                        if (uri.StartsWith(Backend))
                            printers.Add(new KeyValuePair<string, string>(line.Substring(11, colon - 11), uri.Substring(Backend.Length)));
                    }
                    lpstat.WaitForExit();
                }
            } catch (System.ComponentModel.Win32Exception) {
                // No CUPS client here: no printers.
            }
            seen.UnionWith(Markers().Select(marker => marker.Value));
            timer = new Timer(state => Poll(), null, 200, 200);
        }

        // Job marks that the backend leaves in each printer's folder: job-ID.start, then job-ID.end.
        IEnumerable<KeyValuePair<string, string>> Markers() {
            foreach (KeyValuePair<string, string> printer in printers) {
                if (!Directory.Exists(printer.Value)) continue;
                foreach (string path in Directory.GetFiles(printer.Value, "job-*.*").Where(path => path.EndsWith(".start") || path.EndsWith(".end"))
                                                 .OrderBy(JobId)
                                                 .ThenBy(path => path.EndsWith(".end")))
                    yield return new KeyValuePair<string, string>(printer.Key, path);
            }
        }

        static int JobId(string marker) {
            return int.Parse(Path.GetFileNameWithoutExtension(marker).Substring(4));
        }

        void Poll() {
            lock (seen) {
                foreach (KeyValuePair<string, string> marker in Markers().ToList()) {
                    if (!seen.Add(marker.Value)) continue;
                    string printer = marker.Key;
                    if (!new ActionPageClass(printer).fireEvents) continue;
                    string[] lines = File.ReadAllLines(marker.Value);
                    int id = JobId(marker.Value);
                    bool end = marker.Value.EndsWith(".end");
                    SendOrPostCallback raise = state => {
                        printerName = printer;
                        jobId = id;
                        if (end) {
                            files = lines;
                            OnEndDocPort?.Invoke();
                        } else {
                            docName = lines.FirstOrDefault();
                            files = new string[0];
                            OnStartDocPort?.Invoke();
                        }
                    };
                    if (context != null) context.Post(raise, null); else raise(null);
                }
            }
        }

        public short GetPrintersCount() {
            return (short)printers.Count;
        }

        public string GetPrinterNameFromIndex(short index) {
            return printers[index - 1].Key;
        }

        public LayoutPage GetLayoutPage(string printerName) { return new LayoutPageClass(printerName); }
        public DocumentPage GetDocumentPage(string printerName) { return new DocumentPageClass(printerName); }
        public DestinationPage GetDestinationPage(string printerName) { return new DestinationPageClass(printerName); }
        public ActionPage GetActionPage(string printerName) { return new ActionPageClass(printerName); }
        public PdfPage GetPdfPage(string printerName) { return new PdfPageClass(printerName); }
        public TiffPage GetTiffPage(string printerName) { return new TiffPageClass(printerName); }
        public JpgPage GetJpgPage(string printerName) { return new JpgPageClass(printerName); }
        public BmpPage GetBmpPage(string printerName) { return new BmpPageClass(printerName); }
        public PcxPage GetPcxPage(string printerName) { return new PcxPageClass(printerName); }
        public PngPage GetPngPage(string printerName) { return new PngPageClass(printerName); }
        public PclPage GetPclPage(string printerName) { return new PclPageClass(printerName); }
        public PsPage GetPsPage(string printerName) { return new PsPageClass(printerName); }
        public EpsPage GetEpsPage(string printerName) { return new EpsPageClass(printerName); }
        public PluginsPage GetPluginsPage(string printerName) { return new PluginsPageClass(printerName); }
        public ChainsManager GetChainsManager(string printerName) { return new ChainsManagerClass(printerName); }
        public AddonsManager GetAddonsManager(string printerName) { return new AddonsManagerClass(printerName); }

        public string SettingsToXmlString(string printerName) {
            return Settings.Load(printerName).ToString();
        }

        public void ApplyXmlString(string xmlString) {
            Settings.Save(XDocument.Parse(xmlString));
        }

        public string ReadXmlFromFile(string fileName) {
            return File.ReadAllText(fileName);
        }

        public void WriteXmlToFile(string xmlString, string fileName) {
            File.WriteAllText(fileName, xmlString);
        }

        public string GetPrinterNameFromXmlString(string xmlString) {
            return (string)XDocument.Parse(xmlString).Root.Attribute("printer");
        }

        public string GetPrinterName() { return printerName; }
        public string GetDocName() { return docName; }
        public int GetJobId() { return jobId; }
        public short GetFileCount() { return (short)files.Length; }
        public string GetFilePath(short index = 1) { return files[index - 1]; }
    }
}
