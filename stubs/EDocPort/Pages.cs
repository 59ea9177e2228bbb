// Stand-in for the settings pages and managers of the printer driver's COM server: each page reads
// and writes its part of the printer's settings document (see Settings).
using System;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Xml.Linq;

namespace EDocPort {

    /// <summary>
    /// One XML document per printer in the settings folder: the folder that EDOCPORT_SETTINGS
    /// names, else eDocPort in the user's application data. A printer without one starts from
    /// Default.xml.
    /// </summary>
    internal static class Settings {

        static string Folder {
            get {
                return Environment.GetEnvironmentVariable("EDOCPORT_SETTINGS")
                    ?? Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "eDocPort");
            }
        }

        public static XDocument Load(string printerName) {
            string path = Path.Combine(Folder, printerName + ".xml");
            if (File.Exists(path)) return XDocument.Load(path);
            using (Stream stream = typeof(Settings).Assembly.GetManifestResourceStream("EDocPort.Default.xml")) {
                XDocument doc = XDocument.Load(stream);
                doc.Root.SetAttributeValue("printer", printerName);
                return doc;
            }
        }

        public static void Save(XDocument doc) {
            Directory.CreateDirectory(Folder);
            doc.Save(Path.Combine(Folder, (string)doc.Root.Attribute("printer") + ".xml"));
        }
    }

    /// <summary>
    /// A page holds a copy of its part of the printer's document: ReadSettings loads it, setting a
    /// property changes only the copy, WriteSettings saves it.
    /// </summary>
    public abstract class SettingsPage {

        readonly string printerName;
        readonly string partName;
        protected XDocument Doc;
        protected XElement Part;

        protected SettingsPage(string printerName, string partName) {
            this.printerName = printerName;
            this.partName = partName;
            ReadSettings();
        }

        public void ReadSettings() {
            Doc = Settings.Load(printerName);
            Part = Doc.Root.Element(partName);
        }

        public void WriteSettings() {
            XDocument doc = Settings.Load(printerName);
            doc.Root.Element(partName).ReplaceWith(new XElement(Part));
            Settings.Save(doc);
        }

        public void WriteSettingsEx(int jobID) {
            // This stub throws NotImplementedException for every job ID, whereas the driver's own
            // page carries out the write.
            throw new NotImplementedException();
        }

        protected T Get<T>([CallerMemberName] string name = null) {
            string value = (string)Part.Attribute(name);
            if (typeof(T).IsEnum) return (T)Enum.ToObject(typeof(T), int.Parse(value, CultureInfo.InvariantCulture));
            return (T)Convert.ChangeType(value, typeof(T), CultureInfo.InvariantCulture);
        }

        protected void Set(object value, [CallerMemberName] string name = null) {
            Part.SetAttributeValue(name, value is Enum ? Convert.ToInt32(value) : value);
        }
    }

    public class ActionPageClass : SettingsPage, ActionPage {
        public ActionPageClass(string printerName) : base(printerName, "action") { }
        public bool actionEnabled { get => Get<bool>(); set => Set(value); }
        public actionTypes actionType { get => Get<actionTypes>(); set => Set(value); }
        public string processPath { get => Get<string>(); set => Set(value); }
        public string commandLine { get => Get<string>(); set => Set(value); }
        public bool fireEvents { get => Get<bool>(); set => Set(value); }
    }

    public class BmpPageClass : SettingsPage, BmpPage {
        public BmpPageClass(string printerName) : base(printerName, "bmp") { }
        public bmpFormat imageFormat { get => Get<bmpFormat>(); set => Set(value); }
        public short bwResolution { get => Get<short>(); set => Set(value); }
        public short colorResolution { get => Get<short>(); set => Set(value); }
    }

    public class DestinationPageClass : SettingsPage, DestinationPage {
        public DestinationPageClass(string printerName) : base(printerName, "destination") { }
        public string fileType { get => Get<string>(); set => Set(value); }
        public short asciiOutput { get => Get<short>(); set => Set(value); }
        public savingMode savingMode { get => Get<savingMode>(); set => Set(value); }
        public string destinationFolder { get => Get<string>(); set => Set(value); }
        public string fileName { get => Get<string>(); set => Set(value); }
        public short counterStart { get => Get<short>(); set => Set(value); }
        public savingIfFileExists fileExists { get => Get<savingIfFileExists>(); set => Set(value); }
    }

    public class DocumentPageClass : SettingsPage, DocumentPage {
        public DocumentPageClass(string printerName) : base(printerName, "document") { }
        public short icmMethod { get => Get<short>(); set => Set(value); }
        public short icmIntent { get => Get<short>(); set => Set(value); }
        public short icmTTFont { get => Get<short>(); set => Set(value); }
        public short outputOption { get => Get<short>(); set => Set(value); }
        public short fontDownload { get => Get<short>(); set => Set(value); }
        public short languageLevel { get => Get<short>(); set => Set(value); }
        public short scaleLevel { get => Get<short>(); set => Set(value); }
        public bool mirroredOutput { get => Get<bool>(); set => Set(value); }
        public bool errorHandler { get => Get<bool>(); set => Set(value); }
        public void SetGhostscriptPaths(string dllPath, string libPath) {
            // This stub throws NotImplementedException and stores no paths, whereas the driver's
            // own page accepts them.
            throw new NotImplementedException();
        }
    }

    public class EpsPageClass : SettingsPage, EpsPage {
        public EpsPageClass(string printerName) : base(printerName, "eps") { }
        public short languageLevel { get => Get<short>(); set => Set(value); }
    }

    public class JpgPageClass : SettingsPage, JpgPage {
        public JpgPageClass(string printerName) : base(printerName, "jpg") { }
        public jpgFormat imageFormat { get => Get<jpgFormat>(); set => Set(value); }
        public short quality { get => Get<short>(); set => Set(value); }
        public short resolution { get => Get<short>(); set => Set(value); }
    }

    public class LayoutPageClass : SettingsPage, LayoutPage {
        public LayoutPageClass(string printerName) : base(printerName, "layout") { }
        public short pageOrder { get => Get<short>(); set => Set(value); }
        public layoutOrientation paperOrientation { get => Get<layoutOrientation>(); set => Set(value); }
        public short pagesPerSheet { get => Get<short>(); set => Set(value); }
        public string paperSizeName { get => Get<string>(); set => Set(value); }
        public short pageResolution { get => Get<short>(); set => Set(value); }
        public short pageColor { get => Get<short>(); set => Set(value); }
        public short useApplicationPaperSettings { get => Get<short>(); set => Set(value); }
        public string esfFolder { get => Get<string>(); set => Set(value); }
        public string esf { get => Get<string>(); set => Set(value); }

        XElement Paper(short index) {
            return Part.Elements("paper").ElementAtOrDefault(index);
        }

        public short GetPaperSizeCount() {
            return (short)Part.Elements("paper").Count();
        }

        public bool GetPaperSizeParams(short index, ref string sizeName, ref double paperWidth, ref double paperHeigth, ref string sizeUnit) {
            XElement paper = Paper(index);
            if (paper == null) return false;
            sizeName = (string)paper.Attribute("name");
            paperWidth = (double)paper.Attribute("width");
            paperHeigth = (double)paper.Attribute("height");
            sizeUnit = (string)paper.Attribute("unit");
            return true;
        }

        public short GetPaperSizeIndex(string sizeName) {
            // This stub throws NotImplementedException, whereas the driver's own page returns an
            // index for the size name.
            throw new NotImplementedException();
        }

        public bool DeletePaperSize(short index) {
            XElement paper = Paper(index);
            if (paper == null) return false;
            paper.Remove();
            return true;
        }

        public bool AppendPaperSize(string sizeName, double paperWidth, double paperHeight, string sizeUnit) {
            Part.Add(new XElement("paper", new XAttribute("name", sizeName), new XAttribute("width", paperWidth),
                new XAttribute("height", paperHeight), new XAttribute("unit", sizeUnit)));
            return true;
        }

        public void ApplyEsf(string printerName, string esfPath) {
            // This stub throws NotImplementedException and applies nothing, whereas the driver's
            // own page applies the file to the printer.
            throw new NotImplementedException();
        }
    }

    public class PclPageClass : SettingsPage, PclPage {
        public PclPageClass(string printerName) : base(printerName, "pcl") { }
        public short imageFormat { get => Get<short>(); set => Set(value); }
    }

    public class PcxPageClass : SettingsPage, PcxPage {
        public PcxPageClass(string printerName) : base(printerName, "pcx") { }
        public pcxFormat imageFormat { get => Get<pcxFormat>(); set => Set(value); }
        public short bwResolution { get => Get<short>(); set => Set(value); }
        public short colorResolution { get => Get<short>(); set => Set(value); }
    }

    public class PdfPageClass : SettingsPage, PdfPage {
        public PdfPageClass(string printerName) : base(printerName, "pdf") { }
        public short compatibility { get => Get<short>(); set => Set(value); }
        public short autoRotate { get => Get<short>(); set => Set(value); }
        public short overprint { get => Get<short>(); set => Set(value); }
        public bool linearize { get => Get<bool>(); set => Set(value); }
        public bool asciiEncoding { get => Get<bool>(); set => Set(value); }
        public bool pdfA { get => Get<bool>(); set => Set(value); }
        public bool enableBwCompression { get => Get<bool>(); set => Set(value); }
        public bool enableDownsampleBw { get => Get<bool>(); set => Set(value); }
        public short bwCompression { get => Get<short>(); set => Set(value); }
        public short bwDownsampleMethod { get => Get<short>(); set => Set(value); }
        public short bwResolution { get => Get<short>(); set => Set(value); }
        public bool enableGrayScaleCompression { get => Get<bool>(); set => Set(value); }
        public bool enableDownsampleGrayScale { get => Get<bool>(); set => Set(value); }
        public short grayScaleCompression { get => Get<short>(); set => Set(value); }
        public short grayScaleDownsampleMethod { get => Get<short>(); set => Set(value); }
        public short grayScaleResolution { get => Get<short>(); set => Set(value); }
        public bool enableColorCompression { get => Get<bool>(); set => Set(value); }
        public bool enableDownsampleColor { get => Get<bool>(); set => Set(value); }
        public short colorCompression { get => Get<short>(); set => Set(value); }
        public short colorDownsampleMethod { get => Get<short>(); set => Set(value); }
        public short colorResolution { get => Get<short>(); set => Set(value); }
        public bool compressPages { get => Get<bool>(); set => Set(value); }
        public bool embedAllFonts { get => Get<bool>(); set => Set(value); }
        public bool subsetFonts { get => Get<bool>(); set => Set(value); }
        public short colorSpace { get => Get<short>(); set => Set(value); }
        public bool convertCmyk2Rgb { get => Get<bool>(); set => Set(value); }
        public bool preserveOverprintSettings { get => Get<bool>(); set => Set(value); }
        public bool preserveTransferFunctions { get => Get<bool>(); set => Set(value); }
        public bool preserveHalftoneInformation { get => Get<bool>(); set => Set(value); }
    }

    public class PluginsPageClass : SettingsPage, PluginsPage {
        public PluginsPageClass(string printerName) : base(printerName, "plugins") { }
        public string currentChain { get => Get<string>(); set => Set(value); }

        public short GetChainsCount() {
            return (short)Doc.Root.Element("chains").Elements("chain").Count();
        }

        public string GetChainName(short chainIndex) {
            return (string)Doc.Root.Element("chains").Elements("chain").ElementAt(chainIndex).Attribute("name");
        }
    }

    public class PngPageClass : SettingsPage, PngPage {
        public PngPageClass(string printerName) : base(printerName, "png") { }
        public short imageFormat { get => Get<short>(); set => Set(value); }
        public short bwResolution { get => Get<short>(); set => Set(value); }
        public short colorResolution { get => Get<short>(); set => Set(value); }
    }

    public class PsPageClass : SettingsPage, PsPage {
        public PsPageClass(string printerName) : base(printerName, "ps") { }
        public short languageLevel { get => Get<short>(); set => Set(value); }
    }

    public class TiffPageClass : SettingsPage, TiffPage {
        public TiffPageClass(string printerName) : base(printerName, "tiff") { }
        public short imageFormat { get => Get<short>(); set => Set(value); }
        public short bwCompression { get => Get<short>(); set => Set(value); }
        public short bwResolution { get => Get<short>(); set => Set(value); }
        public short colorCompression { get => Get<short>(); set => Set(value); }
        public short grayScaleQuality { get => Get<short>(); set => Set(value); }
        public short colorQuality { get => Get<short>(); set => Set(value); }
        public short subsampling { get => Get<short>(); set => Set(value); }
        public short colorResolution { get => Get<short>(); set => Set(value); }
        public short singlePage { get => Get<short>(); set => Set(value); }
    }

    /// <summary>
    /// The plug-in chains: edits change this manager's copy, WriteSettings saves them.
    /// </summary>
    public class ChainsManagerClass : SettingsPage, ChainsManager {
        public ChainsManagerClass(string printerName) : base(printerName, "chains") { }

        XElement Chain(string chainName) {
            return Part.Elements("chain").First(chain => (string)chain.Attribute("name") == chainName);
        }

        XElement ChainPlugin(string chainName, string pluginName) {
            return Chain(chainName).Elements("plugin").FirstOrDefault(plugin => (string)plugin.Attribute("name") == pluginName);
        }

        public short GetPluginsCount() {
            return (short)Part.Elements("plugin").Count();
        }

        public string GetPluginName(short pluginIndex) {
            return (string)Part.Elements("plugin").ElementAt(pluginIndex).Attribute("name");
        }

        public short GetChainsCount() {
            return (short)Part.Elements("chain").Count();
        }

        public string GetChainDescription(string chainName) {
            return (string)Chain(chainName).Attribute("description");
        }

        public string GetChainName(short chainIndex) {
            return (string)Part.Elements("chain").ElementAt(chainIndex).Attribute("name");
        }

        public short GetChainPluginsCount(string chainName) {
            return (short)Chain(chainName).Elements("plugin").Count();
        }

        public string GetChainPluginName(string chainName, short pluginIndex) {
            return (string)Chain(chainName).Elements("plugin").ElementAt(pluginIndex).Attribute("name");
        }

        public void RenameChain(string oldName, string newName) {
            Chain(oldName).SetAttributeValue("name", newName);
        }

        public void SetChainDescription(string chainName, string chainDescription) {
            Chain(chainName).SetAttributeValue("description", chainDescription);
        }

        public void RemoveChainPlugin(string chainName, string pluginName) {
            ChainPlugin(chainName, pluginName)?.Remove();
        }

        public void AppendChainPlugin(string chainName, string pluginName) {
            if (ChainPlugin(chainName, pluginName) == null) Chain(chainName).Add(new XElement("plugin", new XAttribute("name", pluginName)));
        }

        public void SetChainPluginPosition(string chainName, string pluginName, short pluginPosition) {
            // This stub throws NotImplementedException and moves no plug-in, whereas the driver's
            // own manager changes the plug-in's place in the chain.
            throw new NotImplementedException();
        }

        public void CreateChain(string chainName, string chainDescription) {
            Part.Add(new XElement("chain", new XAttribute("name", chainName), new XAttribute("description", chainDescription),
                new XAttribute("deleteDocument", 0)));
        }

        public void DeleteChain(string chainName) {
            Chain(chainName).Remove();
        }

        public void DeleteAllChains() {
            // This stub throws NotImplementedException and leaves every chain in place, whereas
            // the driver's own manager removes them.
            throw new NotImplementedException();
        }

        /// <summary>
        /// Sets the chain's flag unless deleteDocument is -1, and returns the flag.
        /// </summary>
        public short SetChainDeleteDocumentAfterProcessing(string chainName, short deleteDocument) {
            if (deleteDocument != -1) Chain(chainName).SetAttributeValue("deleteDocument", deleteDocument);
            return (short)(int)Chain(chainName).Attribute("deleteDocument");
        }

        public void SetAskForPluginsChain(short askChain) {
            Part.SetAttributeValue("askForChain", askChain);
        }
    }

    public class AddonsManagerClass : AddonsManager {

        readonly XElement addons;

        public AddonsManagerClass(string printerName) {
            addons = Settings.Load(printerName).Root.Element("addons");
        }

        public short GetAddonCount() {
            return (short)addons.Elements("addon").Count();
        }

        public AddonItem GetAddon(short index) {
            return new AddonItemClass(addons.Elements("addon").ElementAt(index));
        }

        public short IsPDFOptimizerAvailable() {
            // This stub throws NotImplementedException, whereas the driver's own manager returns a
            // value for this check.
            throw new NotImplementedException();
        }
    }

    /// <summary>
    /// An add-on, its extensions and their properties. A property's value is stored for the
    /// printer named in the call, when it is set.
    /// </summary>
    public class AddonItemClass : AddonItem {

        readonly XElement addon;
        XElement extension;

        public AddonItemClass(XElement addon) {
            this.addon = addon;
        }

        public string GetName() {
            return (string)addon.Attribute("name");
        }

        public short GetExtensionCount() {
            return (short)addon.Elements("extension").Count();
        }

        public string GetExtensionName(short index) {
            return (string)addon.Elements("extension").ElementAt(index).Attribute("name");
        }

        public string GetInputExtension() {
            return (string)addon.Attribute("input");
        }

        public string GetOutputExtension() {
            return (string)addon.Attribute("output");
        }

        public short GetPropertyCount() {
            return (short)(extension == null ? 0 : extension.Elements("property").Count());
        }

        public string GetPropertyName(short index) {
            return (string)extension.Elements("property").ElementAt(index).Attribute("name");
        }

        XElement Property(XDocument doc, short index) {
            return doc.Root.Element("addons").Elements("addon").First(a => (string)a.Attribute("name") == GetName())
                .Elements("extension").First(e => (string)e.Attribute("name") == (string)extension.Attribute("name"))
                .Elements("property").ElementAt(index);
        }

        public string GetPropertyValue(short index, string printerName) {
            return (string)Property(Settings.Load(printerName), index).Attribute("value");
        }

        public void SetPropertyValue(short index, string value, string printerName) {
            XDocument doc = Settings.Load(printerName);
            Property(doc, index).SetAttributeValue("value", value);
            Settings.Save(doc);
        }

        public void SetExtensionIndex(short index) {
            extension = addon.Elements("extension").ElementAtOrDefault(index);
        }
    }
}
