/*
 * Declares the managed view of a group of COM automation objects that hold printer-port settings:
 * one entry interface, a set of page objects with settings, two managers, an add-on item, enums
 * and a pair of events. Each I-prefixed interface is dispatch-only, so every call goes through
 * IDispatch by its DispId and strings cross as BSTRs. IPort is the root. It counts printers, turns
 * an index into a printer name, and hands out each page or manager for a given name. The page
 * objects then offer properties plus ReadSettings and WriteSettings calls that carry no data. The
 * unprefixed interfaces reuse their bases' GUIDs and serve as IPort's return types, and Port adds
 * the coclass link and the events.
 */
namespace EDocPort {
    
    
    /// <summary>
    /// ActionPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("081A2E8B-1C18-48D1-B2EA-E936E263D125")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IActionPage {
        
        /// <summary>
        /// The interface is dispatch-only: InterfaceType 2 is InterfaceIsIDispatch and TypeLibType
        /// 4096 is the dispatchable flag. Each member is therefore reached through
        /// IDispatch::Invoke with its DispId, and DispId 1 selects actionEnabled. The bool crosses
        /// as a VARIANT_BOOL, with true as -1 and false as 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        bool actionEnabled {
            get;
            set;
        }
        
        /// <summary>
        /// Typed as actionTypes, which names the value 1. On the wire the enum is a plain integer,
        /// so any other integer the object holds reads back as an unnamed enum value such as
        /// (actionTypes)0 instead of raising an error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        actionTypes actionType {
            get;
            set;
        }
        
        /// <summary>
        /// BStr on both accessors sends the string as a length-prefixed BSTR. On get, the marshaler
        /// builds a managed string from the returned BSTR and frees it. On set, it allocates a
        /// temporary BSTR for the call and releases it afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        string processPath {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Marshalled the same way as processPath. A null managed string goes across as a null BSTR
        /// pointer rather than an empty one, so null and "" are two distinct inputs at the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string commandLine {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Another VARIANT_BOOL flag. Reading and writing it are separate IDispatch calls, a
        /// property get and a property put on DispId 5, so reading back right after a write costs a
        /// second round trip.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        bool fireEvents {
            get;
            set;
        }
        
        /// <summary>
        /// PreserveSig keeps the signature exactly as written, not rewritten around an HRESULT.
        /// InternalCall marks the body as supplied by the runtime rather than by managed code. The
        /// method takes nothing and returns nothing, so the caller gets no value back from it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void ReadSettings();
        
        /// <summary>
        /// Has the same empty signature as ReadSettings. Setting several properties and then
        /// calling this method makes one IDispatch call per property put plus one more for this
        /// call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void WriteSettings();
    }
    
    /// <summary>
    /// AddonItem Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.GuidAttribute("6180D822-8FB0-4D69-BDD0-BE5696DF37DD")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IAddonItem {
        
        /// <summary>
        /// The returned BSTR is turned into a managed string and freed by the marshaler. A null
        /// BSTR arrives as null, so code that compares or concatenates names should allow for null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetName();
        
        /// <summary>
        /// The count is a 16-bit short, so at most 32767 entries can be reported. A loop counter
        /// may be an int, but passing it back as an index needs an explicit (short) cast, because
        /// every index parameter here is short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short GetExtensionCount();
        
        /// <summary>
        /// Takes a short index meant to be walked against GetExtensionCount. The declaration sets
        /// no base and no range, so whether indexes start at 0 or 1 has to be checked against what
        /// the object returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetExtensionName(short index);
        
        /// <summary>
        /// Getter only. The item declares no setter for this string, only SetExtensionIndex, which
        /// takes an index and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetInputExtension();
        
        /// <summary>
        /// Mirrors GetInputExtension. Each call returns a newly built managed string, so repeated
        /// calls yield equal strings that are not the same instance.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOutputExtension();
        
        /// <summary>
        /// A second counted list on the item, separate from the extension list. GetPropertyName,
        /// GetPropertyValue and SetPropertyValue all take the same short index against this count.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short GetPropertyCount();
        
        /// <summary>
        /// Gives the name for a property index. Building a name-to-value map needs one
        /// GetPropertyName and one GetPropertyValue per index. For example, a count of 3 means six
        /// dispatches plus the count call, seven in all.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPropertyName(short index);
        
        /// <summary>
        /// Page objects are obtained for one printer, but this getter takes the printer name on
        /// every call. One item can therefore answer for several printers, and the name is sent as
        /// a new BSTR each time.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPropertyValue(short index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Here value comes before printerName, while GetPropertyValue takes only index and
        /// printerName. Swapping the two string arguments still compiles, because both are strings,
        /// so check the order when editing callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        void SetPropertyValue(short index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string value, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// A void setter whose short index has the same type as GetExtensionCount. An int above
        /// 32767 wraps when cast, for example 40000 becomes -25536, so range-check before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        void SetExtensionIndex(short index);
    }
    
    /// <summary>
    /// AddonsManager Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("E607B0CA-8C0B-4793-A83F-4F087723B774")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IAddonsManager {
        
        /// <summary>
        /// Short count of add-ons. Together with GetAddon, walking indexes against this count is
        /// the path the interface gives to reach AddonItem objects.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short GetAddonCount();
        
        /// <summary>
        /// UnmanagedType.Interface returns a COM interface pointer that the runtime wraps in a
        /// runtime callable wrapper typed as AddonItem. The wrapper keeps the object referenced
        /// until Marshal.ReleaseComObject is called or the wrapper is collected, so a loop over
        /// many add-ons keeps each one alive until then.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        AddonItem GetAddon(short index);
        
        /// <summary>
        /// Returns a short, not a bool, so the result is a plain 16-bit number. A test like result
        /// != 0 accepts both 1 and -1, while result == 1 would miss a VARIANT_BOOL-style -1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short IsPDFOptimizerAvailable();
    }
    
    /// <summary>
    /// BmpPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("10D1EF0E-4829-41D5-8E29-26F0027A21D5")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IBmpPage {
        
        /// <summary>
        /// Enum-typed but marshalled as its underlying int. Cast to int to log or compare the raw
        /// value the object reports.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        bmpFormat imageFormat {
            get;
            set;
        }
        
        /// <summary>
        /// The two resolution properties are independent shorts. The declaration links them in no
        /// way and bounds them only by the 16-bit range of -32768 to 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short bwResolution {
            get;
            set;
        }
        
        /// <summary>
        /// Managed calls use DispId 3 from this attribute, while late-bound scripts resolve the
        /// name through GetIDsOfNames on the object. Renaming the C# property therefore leaves
        /// scripts unaffected, but changing the DispId changes what managed code reaches.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short colorResolution {
            get;
            set;
        }
        
        /// <summary>
        /// Has the same empty read and write pair as the other pages. The DispIds differ per
        /// interface (4 here, 2 on EpsPage), so the numbers cannot be copied from one page to
        /// another.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void WriteSettings();
        
        /// <summary>
        /// jobID is a 32-bit int, the same type IPort.GetJobId returns, so a value read there can
        /// be passed straight in. It is a separate member with its own DispId, not an overload of
        /// WriteSettings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// ChainsManager Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("24C0CA75-D14E-41E0-82E3-521CF6BF0CCD")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IChainsManager {
        
        /// <summary>
        /// Numbering on this interface starts at 2. Each DispId must match the number the object
        /// dispatches on, so shifting these to start at 1 would send every call to the wrong
        /// member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void WriteSettings();
        
        /// <summary>
        /// Plugin count for the manager as a whole, walked with GetPluginName. Chain-specific
        /// plugin lists use GetChainPluginsCount with a chain name instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        short GetPluginsCount();
        
        /// <summary>
        /// Returns strings of the same kind that AppendChainPlugin and RemoveChainPlugin take as
        /// pluginName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPluginName(short pluginIndex);
        
        /// <summary>
        /// Chains are counted and listed by index but addressed by name elsewhere. GetChainName
        /// turns an index into the string that GetChainDescription, GetChainPluginsCount and the
        /// edit methods take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short GetChainsCount();
        
        /// <summary>
        /// Keyed by chain name rather than index. Pass the name exactly as GetChainName returned
        /// it, because the string is sent as is.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetChainDescription([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetChainName(short chainIndex);
        
        /// <summary>
        /// A per-chain count paired with GetChainPluginName(chainName, index). Listing a chain with
        /// count 2 takes one count call plus two name calls, three dispatches in all.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short GetChainPluginsCount([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetChainPluginName([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, short pluginIndex);
        
        /// <summary>
        /// Takes the old and new names as two BSTRs and returns nothing. To confirm the change,
        /// read the names again, for example by walking GetChainsCount and GetChainName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        void RenameChain([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string oldName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string newName);
        
        /// <summary>
        /// A description setter keyed by chain name. It pairs with GetChainDescription, which takes
        /// the same name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void SetChainDescription([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainDescription);
        
        /// <summary>
        /// Removes by plugin name, while SetChainPluginPosition and GetChainPluginName work with
        /// short positions. A plugin is identified by name in some calls and by position in others,
        /// so pass the form each call takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        void RemoveChainPlugin([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pluginName);
        
        /// <summary>
        /// Takes the same (chainName, pluginName) pair as RemoveChainPlugin and returns nothing. A
        /// later GetChainPluginsCount for that chain is the way to observe the new length.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        void AppendChainPlugin([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pluginName);
        
        /// <summary>
        /// The position is a short, like the indexes of GetChainPluginName. The declaration does
        /// not fix whether positions start at 0 or 1, so read positions back with
        /// GetChainPluginName after a move.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        void SetChainPluginPosition([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pluginName, short pluginPosition);
        
        /// <summary>
        /// Create takes the name and description together, while SetChainDescription handles later
        /// changes. Both are void, so any effect shows only through later reads such as
        /// GetChainsCount.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        void CreateChain([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainDescription);
        
        /// <summary>
        /// Deletes one chain by name. DeleteAllChains below takes no argument, so choosing the
        /// wrong one of the two cannot be caught by argument checking.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        void DeleteChain([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName);
        
        /// <summary>
        /// Takes no arguments at all, so it always acts on whatever chains the manager currently
        /// holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        void DeleteAllChains();
        
        /// <summary>
        /// Both the flag argument and the result are shorts, not bools, so they are plain 16-bit
        /// numbers rather than VARIANT_BOOLs. A C# bool will not compile here, so pass the numeric
        /// value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        short SetChainDeleteDocumentAfterProcessing([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string chainName, short deleteDocument);
        
        /// <summary>
        /// A short flag that takes no chain name, unlike the per-chain setters above. It is void,
        /// and this interface declares no matching getter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        void SetAskForPluginsChain(short askChain);
    }
    
    /// <summary>
    /// DestinationPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("624B29DF-FD5B-40F5-A0B9-BDC0D0B6EE47")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IDestinationPage {
        
        /// <summary>
        /// A string property, not an enum, so any text compiles. The value is sent exactly as
        /// given, including its case and spacing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        string fileType {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A short rather than a bool, so it can hold values other than 0 and 1. Compare it
        /// numerically instead of treating it as true or false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short asciiOutput {
            get;
            set;
        }
        
        /// <summary>
        /// The property shares its name with the enum type savingMode. C# resolves this through its
        /// rule for a member named like its type, so the declaration compiles. At the COM level
        /// only DispId 3 identifies the property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        savingMode savingMode {
            get;
            set;
        }
        
        /// <summary>
        /// The folder and the file name are separate BSTR properties. The declaration offers no
        /// combined path, so each is set with its own put.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string destinationFolder {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A plain BSTR property, and each get returns a newly built managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        string fileName {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A short, so 32767 is the largest value it can hold. Assigning an int such as 40000 needs
        /// a cast, which wraps it to -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short counterStart {
            get;
            set;
        }
        
        /// <summary>
        /// Typed as savingIfFileExists and marshalled as its underlying int, like the other enum
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        savingIfFileExists fileExists {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        void WriteSettings();
        
        /// <summary>
        /// The job-id variant of WriteSettings. Its int parameter takes the value from
        /// IPort.GetJobId without narrowing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// DocumentPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("BBEDBB37-C7C6-4D4E-9660-837CDAE549C5")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IDocumentPage {
        
        /// <summary>
        /// The page's nine settings are all shorts or bools with no enum types. The three icm
        /// values are independent properties at DispIds 1 to 3.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short icmMethod {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short icmIntent {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short icmTTFont {
            get;
            set;
        }
        
        /// <summary>
        /// outputOption, fontDownload and languageLevel are independent shorts, each with its own
        /// get and put dispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        short outputOption {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        short fontDownload {
            get;
            set;
        }
        
        /// <summary>
        /// A languageLevel property also exists on EpsPage and PsPage, at DispId 1 there. They are
        /// separate properties on separate objects, and nothing in these declarations connects
        /// them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short languageLevel {
            get;
            set;
        }
        
        /// <summary>
        /// Any value from -32768 to 32767 fits. A larger int needs a narrowing cast that wraps.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        short scaleLevel {
            get;
            set;
        }
        
        /// <summary>
        /// mirroredOutput and errorHandler are the page's only bools, so they marshal as
        /// VARIANT_BOOL, while its other settings cross as 16-bit integers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        bool mirroredOutput {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        bool errorHandler {
            get;
            set;
        }
        
        /// <summary>
        /// This interface declares ReadSettings and WriteSettings but no WriteSettingsEx. A job id
        /// therefore cannot be passed when writing this page.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        void WriteSettings();
        
        /// <summary>
        /// Takes two path strings and returns nothing. Each is sent as a BSTR for this one call,
        /// and the managed side keeps no copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void SetGhostscriptPaths([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dllPath, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string libPath);
    }
    
    /// <summary>
    /// EpsPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("47D0BBB1-1928-4DCF-9113-117DA6C8B127")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IEpsPage {
        
        /// <summary>
        /// A one-setting page: languageLevel plus the read and write calls. Its DispIds run 1 to 4,
        /// while PsPage has the same property but stops at 3 with no WriteSettingsEx.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short languageLevel {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void WriteSettings();
        
        /// <summary>
        /// Takes the int job id that IPort.GetJobId returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// JpgPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("2C75AACB-EBFF-4A33-9501-951EF803B025")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IJpgPage {
        
        /// <summary>
        /// imageFormat is typed as jpgFormat here, while PclPage, PngPage and TiffPage declare
        /// their imageFormat as short. Shared code that sets either kind needs a cast between the
        /// enum and short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        jpgFormat imageFormat {
            get;
            set;
        }
        
        /// <summary>
        /// quality and resolution are plain shorts with no range in the declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short quality {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short resolution {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void WriteSettings();
        
        /// <summary>
        /// The same int job-id write as on the other image pages.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// LayoutPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("D1E5E74C-7913-4161-966A-39F14528226E")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ILayoutPage {
        
        /// <summary>
        /// pageOrder is a short, while paperOrientation below uses the layoutOrientation enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short pageOrder {
            get;
            set;
        }
        
        /// <summary>
        /// An enum property marshalled as int. Assigning layoutOrientation.lLandscapeRotate sends
        /// 2, and a stored 3 would read back as the unnamed value (layoutOrientation)3.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        layoutOrientation paperOrientation {
            get;
            set;
        }
        
        /// <summary>
        /// A short count with no range in the declaration. Values above 32767 cannot be expressed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short pagesPerSheet {
            get;
            set;
        }
        
        /// <summary>
        /// The paper size is chosen by name string. GetPaperSizeIndex maps such a name to its place
        /// in the numbered size list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string paperSizeName {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// pageResolution and pageColor are plain shorts, set one dispatch each.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        short pageResolution {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short pageColor {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void WriteSettings();
        
        /// <summary>
        /// The size list works through five calls. GetPaperSizeCount gives the count,
        /// GetPaperSizeParams reads one entry and GetPaperSizeIndex maps a name to an index.
        /// DeletePaperSize and AppendPaperSize change the list, and all the index-based calls share
        /// the short type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short GetPaperSizeCount();
        
        /// <summary>
        /// All four value parameters are ref, so C# requires them to be assigned before the call,
        /// for example string n = null, u = null; double w = 0, h = 0. The marshaler sends them in
        /// and copies back what the object returns. The bool result arrives as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        bool GetPaperSizeParams(short index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sizeName, ref double paperWidth, ref double paperHeigth, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sizeUnit);
        
        /// <summary>
        /// Turns a size name into the short index that GetPaperSizeParams and DeletePaperSize take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        short GetPaperSizeIndex([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sizeName);
        
        /// <summary>
        /// Returns a VARIANT_BOOL. After a delete, get indexes again with GetPaperSizeIndex instead
        /// of reusing ones read before the call, since the declaration does not promise that they
        /// stay the same.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        bool DeletePaperSize(short index);
        
        /// <summary>
        /// Takes the same four values GetPaperSizeParams returns, in the same order: name, width,
        /// height and unit. An entry read from one printer's page can be appended to another's
        /// without changes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        bool AppendPaperSize([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sizeName, double paperWidth, double paperHeight, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sizeUnit);
        
        /// <summary>
        /// A short property. Values other than 0 and 1 can be stored, so compare it numerically.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        short useApplicationPaperSettings {
            get;
            set;
        }
        
        /// <summary>
        /// esfFolder and esf are two independent BSTR properties. ApplyEsf below receives its path
        /// and printer name as arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        string esfFolder {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A plain BSTR property. Each get returns a new managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        string esf {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Takes a printer name even though this page was obtained for a printer through
        /// IPort.GetLayoutPage. The signature allows a different name from that one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        void ApplyEsf([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string esfPath);
    }
    
    /// <summary>
    /// PclPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("49EEFDFE-96CB-4CDF-B77E-C152EBB16B8B")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPclPage {
        
        /// <summary>
        /// A short imageFormat, unlike the Bmp, Jpg and Pcx pages, whose imageFormat uses an enum
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short imageFormat {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void WriteSettings();
        
        /// <summary>
        /// The same int job-id write as the other image pages.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// PcxPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("49E9B5EC-CE57-4369-96A7-9094536A00B6")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPcxPage {
        
        /// <summary>
        /// Enum-typed like BmpPage's imageFormat. Cast to int to see the raw value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        pcxFormat imageFormat {
            get;
            set;
        }
        
        /// <summary>
        /// This page has the same pair of resolution shorts as BmpPage and PngPage, at DispIds 2
        /// and 3 on all three interfaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short bwResolution {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short colorResolution {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void WriteSettings();
        
        /// <summary>
        /// Takes the int job id from IPort.GetJobId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// PdfPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("10AF9331-7FAB-48FE-92EB-F62155ADD587")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPdfPage {
        
        /// <summary>
        /// The largest page, with 29 properties at DispIds 1 to 29 before ReadSettings at 30. Each
        /// property is its own dispatch, so setting all of them costs 29 puts plus a WriteSettings
        /// call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short compatibility {
            get;
            set;
        }
        
        /// <summary>
        /// compatibility, autoRotate and overprint are shorts, not enums, so no named values guard
        /// what is assigned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short autoRotate {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short overprint {
            get;
            set;
        }
        
        /// <summary>
        /// linearize, asciiEncoding and pdfA are bools and marshal as VARIANT_BOOL, while the three
        /// settings above them are shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        bool linearize {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        bool asciiEncoding {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        bool pdfA {
            get;
            set;
        }
        
        /// <summary>
        /// Image handling repeats one five-member pattern for three image kinds: enable
        /// compression, enable downsampling, compression, downsample method and resolution. The
        /// pattern sits at DispIds 7 to 11 for bw, 12 to 16 for gray and 17 to 21 for color.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        bool enableBwCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        bool enableDownsampleBw {
            get;
            set;
        }
        
        /// <summary>
        /// Each numeric setting and its enable flag are separate properties. Setting bwCompression
        /// is one put, and enableBwCompression needs its own.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short bwCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        short bwDownsampleMethod {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        short bwResolution {
            get;
            set;
        }
        
        /// <summary>
        /// The gray block starts here and matches the bw block member for member, shifted by five
        /// DispIds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        bool enableGrayScaleCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        bool enableDownsampleGrayScale {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        short grayScaleCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        short grayScaleDownsampleMethod {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        short grayScaleResolution {
            get;
            set;
        }
        
        /// <summary>
        /// The color block, DispIds 17 to 21, follows the bw and gray layout exactly. Since no
        /// indexer is declared, code handling all three kinds must name each property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        bool enableColorCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        bool enableDownsampleColor {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        short colorCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        short colorDownsampleMethod {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        short colorResolution {
            get;
            set;
        }
        
        /// <summary>
        /// compressPages, embedAllFonts and subsetFonts are three independent bools at DispIds 22
        /// to 24.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        bool compressPages {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        bool embedAllFonts {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        bool subsetFonts {
            get;
            set;
        }
        
        /// <summary>
        /// colorSpace is a short, while convertCmyk2Rgb beside it is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        short colorSpace {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        bool convertCmyk2Rgb {
            get;
            set;
        }
        
        /// <summary>
        /// The three preserve flags at 27 to 29 are the last properties, and ReadSettings follows
        /// at DispId 30.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        bool preserveOverprintSettings {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        bool preserveTransferFunctions {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        bool preserveHalftoneInformation {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        void WriteSettings();
        
        /// <summary>
        /// Takes the int job id that IPort.GetJobId returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// PluginsPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("6D3AEAAC-D0CF-4A1F-B21A-AEA4C846893E")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPluginsPage {
        
        /// <summary>
        /// currentChain is a chain-name string. GetChainsCount and GetChainName on this page return
        /// strings of the same kind. The DispIds jump from 1 to 3, and they must stay as written to
        /// match the object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        string currentChain {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void WriteSettings();
        
        /// <summary>
        /// The job-id write at DispId 5, with the same int type as IPort.GetJobId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void WriteSettingsEx(int jobID);
        
        /// <summary>
        /// This page has the same count-and-name pair as ChainsManager, but with different DispIds:
        /// 6 and 7 here, 6 and 8 there. Code calling these members by DispId cannot treat the two
        /// interfaces as one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short GetChainsCount();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetChainName(short chainIndex);
    }
    
    /// <summary>
    /// PngPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("F2EF361A-23AC-4923-BA22-C367B3384924")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPngPage {
        
        /// <summary>
        /// imageFormat is a plain short here, and bwResolution and colorResolution follow at 2 and
        /// 3, as on BmpPage.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short imageFormat {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short bwResolution {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short colorResolution {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void WriteSettings();
        
        /// <summary>
        /// Takes the int job id that IPort.GetJobId returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void WriteSettingsEx(int jobID);
    }
    
    /// <summary>
    /// Port Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("412CD2B9-B216-4686-80E5-7C9675FADBA4")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPort {
        
        /// <summary>
        /// The entry point. This count and GetPrinterNameFromIndex produce the names every page and
        /// manager getter takes. With a count of 2, a caller makes two name lookups and then one
        /// getter call per page kind per name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short GetPrintersCount();
        
        /// <summary>
        /// Returns the printer name as a BSTR converted to a managed string. It is the value the
        /// getters below expect as printerName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPrinterNameFromIndex(short index);
        
        /// <summary>
        /// Each getter returns a runtime callable wrapper around the interface pointer the object
        /// hands back. Calling GetLayoutPage twice for the same name gives the same wrapper only if
        /// the object returns the same COM identity both times.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        LayoutPage GetLayoutPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Returns DocumentPage, which adds no members of its own, so everything callable on the
        /// result comes from IDocumentPage.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        DocumentPage GetDocumentPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// DestinationPage, like the other unprefixed return types, only re-exposes its I-prefixed
        /// base under the same GUID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        DestinationPage GetDestinationPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Each page getter takes the printer name as a BSTR. An unknown name is handled by the
        /// object, and the signature checks nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ActionPage GetActionPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// The PDF page carries the most settings of any page. Reading them all means 29 property
        /// gets on the returned wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PdfPage GetPdfPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Returns the TIFF page wrapper, which holds nine short settings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        TiffPage GetTiffPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// The page getters from here to GetEpsPage follow one pattern: a name in, a wrapper out,
        /// and one dispatch per call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        JpgPage GetJpgPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        BmpPage GetBmpPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PcxPage GetPcxPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PngPage GetPngPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PclPage GetPclPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PsPage GetPsPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EpsPage GetEpsPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Returns the page that carries currentChain and its own chain count and name calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PluginsPage GetPluginsPage([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// The managers are fetched per printer name like the pages. ChainsManager's own methods
        /// then take no printer name, while AddonItem's property calls take one again.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ChainsManager GetChainsManager([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Returns the add-ons manager wrapper. Its GetAddon calls then return further wrappers,
        /// one per item fetched.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        AddonsManager GetAddonsManager([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Returns one printer's settings as a single string. The other XML members take or return
        /// plain strings too, so this value can be passed unchanged to ApplyXmlString or
        /// WriteXmlToFile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SettingsToXmlString([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string printerName);
        
        /// <summary>
        /// Takes no printer name. GetPrinterNameFromXmlString takes the same kind of string, so the
        /// name can be read from a string before applying it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        void ApplyXmlString([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string xmlString);
        
        /// <summary>
        /// Takes only a file name and returns the contents as a string, in the form ApplyXmlString
        /// takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ReadXmlFromFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string fileName);
        
        /// <summary>
        /// The XML string comes first and the file name second. Both are BSTR strings, so swapping
        /// the arguments still compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        void WriteXmlToFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string xmlString, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string fileName);
        
        /// <summary>
        /// Reads a printer name out of an XML string. Its result can be passed to any of the
        /// getters above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPrinterNameFromXmlString([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string xmlString);
        
        /// <summary>
        /// GetPrinterName, GetDocName, GetJobId, GetFileCount and GetFilePath take no printer name,
        /// unlike the getters above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPrinterName();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetDocName();
        
        /// <summary>
        /// The only int result on IPort. It is the type that WriteSettingsEx takes on the page
        /// interfaces.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        int GetJobId();
        
        /// <summary>
        /// A short count of files, paired with GetFilePath.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        short GetFileCount();
        
        /// <summary>
        /// Optional parameter: a call written as GetFilePath() compiles with index 1 fixed at the
        /// call site. Changing the default here has no effect on existing callers until they are
        /// recompiled.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFilePath(short index = 1);
    }
    
    /// <summary>
    /// PsPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("3BF86D85-2445-498F-9552-D1A5E3738C0B")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IPsPage {
        
        /// <summary>
        /// Has languageLevel at DispId 1, like EpsPage. This interface stops at WriteSettings,
        /// DispId 3, with no job-id variant.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short languageLevel {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void ReadSettings();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void WriteSettings();
    }
    
    /// <summary>
    /// TiffPage Interface
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("B911E332-7D81-4746-8AAF-E16A99394E2F")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ITiffPage {
        
        /// <summary>
        /// Nine short settings and no bools. Even singlePage is a short, so test it numerically.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short imageFormat {
            get;
            set;
        }
        
        /// <summary>
        /// bwCompression and colorCompression are plain shorts. Unlike the PDF page, no enable
        /// flags accompany them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        short bwCompression {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        short bwResolution {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        short colorCompression {
            get;
            set;
        }
        
        /// <summary>
        /// grayScaleQuality and colorQuality are separate shorts, with subsampling between them at
        /// DispId 7.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        short grayScaleQuality {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short colorQuality {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        short subsampling {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        short colorResolution {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short singlePage {
            get;
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        void ReadSettings();
        
        /// <summary>
        /// This interface has no WriteSettingsEx, so no job id can be passed when writing the TIFF
        /// page.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        void WriteSettings();
    }
    
    /// <summary>
    /// Handlers take no arguments and return nothing. A handler gets no data from the call itself
    /// and has to query the Port it subscribed on.
    /// </summary>
    public delegate void _IPortEvents_OnStartDocPortEventHandler();
    
    /// <summary>
    /// Has the same empty signature as the start handler, so one method can serve both events.
    /// </summary>
    public delegate void _IPortEvents_OnEndDocPortEventHandler();
    
    /// <summary>
    /// Port events
    /// </summary>
    public interface _IPortEvents_Event {
        
        /// <summary>
        /// The events are declared on this plain managed interface, which has no Guid or ComImport
        /// attribute. They reach users through Port, which extends it.
        /// </summary>
        event _IPortEvents_OnStartDocPortEventHandler OnStartDocPort;
        
        event _IPortEvents_OnEndDocPortEventHandler OnEndDocPort;
    }
    
    /// <summary>
    /// An empty interface that shares IActionPage's GUID, so a cast between the two requests the
    /// same IID. It adds no members and is the return type of IPort.GetActionPage.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("081A2E8B-1C18-48D1-B2EA-E936E263D125")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ActionPage : IActionPage {
    }
    
    /// <summary>
    /// Shares IAddonItem's GUID and is the element type returned by IAddonsManager.GetAddon.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6180D822-8FB0-4D69-BDD0-BE5696DF37DD")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface AddonItem : IAddonItem {
    }
    
    /// <summary>
    /// Shares IAddonsManager's GUID and is the return type of IPort.GetAddonsManager.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E607B0CA-8C0B-4793-A83F-4F087723B774")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface AddonsManager : IAddonsManager {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("10D1EF0E-4829-41D5-8E29-26F0027A21D5")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface BmpPage : IBmpPage {
    }
    
    /// <summary>
    /// Shares IChainsManager's GUID and is returned by IPort.GetChainsManager.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("24C0CA75-D14E-41E0-82E3-521CF6BF0CCD")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ChainsManager : IChainsManager {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("624B29DF-FD5B-40F5-A0B9-BDC0D0B6EE47")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface DestinationPage : IDestinationPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("BBEDBB37-C7C6-4D4E-9660-837CDAE549C5")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface DocumentPage : IDocumentPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("47D0BBB1-1928-4DCF-9113-117DA6C8B127")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface EpsPage : IEpsPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("2C75AACB-EBFF-4A33-9501-951EF803B025")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface JpgPage : IJpgPage {
    }
    
    /// <summary>
    /// Shares ILayoutPage's GUID. All its callable members, including the paper-size list, come
    /// from the base.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D1E5E74C-7913-4161-966A-39F14528226E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface LayoutPage : ILayoutPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("49EEFDFE-96CB-4CDF-B77E-C152EBB16B8B")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PclPage : IPclPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("49E9B5EC-CE57-4369-96A7-9094536A00B6")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PcxPage : IPcxPage {
    }
    
    /// <summary>
    /// Shares IPdfPage's GUID, so a cast either way between PdfPage and IPdfPage requests the same
    /// interface.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("10AF9331-7FAB-48FE-92EB-F62155ADD587")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PdfPage : IPdfPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6D3AEAAC-D0CF-4A1F-B21A-AEA4C846893E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PluginsPage : IPluginsPage {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("F2EF361A-23AC-4923-BA22-C367B3384924")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PngPage : IPngPage {
    }
    
    /// <summary>
    /// CoClass lets C# code write new Port(), which the compiler turns into creating a PortClass
    /// instance. Port also brings in the two events through _IPortEvents_Event, so += works on a
    /// Port reference.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("412CD2B9-B216-4686-80E5-7C9675FADBA4")]
    [System.Runtime.InteropServices.CoClassAttribute(typeof(PortClass))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface Port : IPort, _IPortEvents_Event {
    }
    
    [System.Runtime.InteropServices.GuidAttribute("3BF86D85-2445-498F-9552-D1A5E3738C0B")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface PsPage : IPsPage {
    }
    
    /// <summary>
    /// Shares ITiffPage's GUID and is the return type of IPort.GetTiffPage.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B911E332-7D81-4746-8AAF-E16A99394E2F")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface TiffPage : ITiffPage {
    }
    
    /// <summary>
    /// Used by IActionPage.actionType. The one named value is 1, so a reported 0 is an unnamed enum
    /// value.
    /// </summary>
    public enum actionTypes {
        
        atLaunchDefault = 1,
    }
    
    public enum bmpFormat {
    }
    
    public enum jpgFormat {
    }
    
    /// <summary>
    /// The three names map to 0, 1 and 2, which are the integers sent when paperOrientation is
    /// assigned.
    /// </summary>
    public enum layoutOrientation {
        
        lPortrait = 0,
        
        lLandscape = 1,
        
        lLandscapeRotate = 2,
    }
    
    public enum pcxFormat {
    }
    
    public enum savingIfFileExists {
    }
    
    public enum savingMode {
    }
}
