/*
 * Connects managed code to COM connection-point events. Each sink helper is a COM-visible class
 * that implements one event interface and carries an int cookie. Each event provider casts the
 * object it is given to IConnectionPointContainer. Its Init finds the connection point for one
 * fixed interface ID and starts an empty ArrayList of sink helpers, so the constructor must run
 * before Init. The file ends with dual COM interfaces for a column header, a column header
 * collection and a fulltext parser, whose members are bound by DispId.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.CompilerServices;
using System.Reflection;
using System.Security;
using System.Collections;

namespace BrabeVik
{
    #region Definition of the _IWMListItemEvents_SinkHelper class

    /// <summary>
    /// ClassInterface(None) stops the runtime from generating a class interface, so COM callers
    /// reach this object only through the event interface it implements. FHidden hides the type
    /// from type-library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _IWMListItemEvents_SinkHelper : _IWMListItemEvents
    {
        /// <summary>
        /// Sized for the int cookie that IConnectionPoint.Advise returns and Unadvise takes to
        /// detach this sink. It starts at 0 until a cookie is stored.
        /// </summary>
        public int m_dwCookie = 0;

        /// <summary>
        /// The internal constructor lets only code in this assembly create sink helpers.
        /// </summary>
        internal _IWMListItemEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMListItemEvents_EventProvider class

    sealed partial class _IWMListItemEvents_EventProvider : _IWMListItemEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Null until Init runs; after that it holds the connection point found for this provider's
        /// event interface.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Init needs m_ConnectionPointContainer, so it works only after the constructor has stored
        /// a container. Calling it again looks the point up anew and replaces the sink list with an
        /// empty one.
        /// </summary>
        private void Init()
        {
            // FindConnectionPoint fills this through its out parameter, so its starting null is
            // overwritten whenever the lookup succeeds.
            IConnectionPoint connectionPoint = null;
            // The Guid(byte[]) constructor needs exactly 16 bytes and throws ArgumentException
            // otherwise. These bytes form the interface ID of the outgoing event interface and are
            // passed by ref to the lookup below.
            Guid g = new Guid(new byte[] { 0x36, 0xF5, 0x4a, 0x56, 0x4f, 0x89, 0xD4, 0x11, 0xB3, 0xFB, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            // The ComTypes declaration returns void, so a failing HRESULT, such as a container
            // with no point for this ID, surfaces as a COMException and leaves both fields unset.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            // The list is created only after the lookup succeeds, so an exception above leaves
            // m_aEventSinkHelpers null.
            m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Only stores the container; no COM call happens until Init runs.
        /// </summary>
        public _IWMListItemEvents_EventProvider(object container)
        {
            // The cast throws InvalidCastException when container does not implement
            // IConnectionPointContainer, so a bad argument fails at construction rather than later
            // in Init.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Callers that dispose run the same teardown as finalization, but on their own thread and
        /// at a time they choose.
        /// </summary>
        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Runs after Finalize so the garbage collector does not run the finalizer a second
            // time on an object already torn down.
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMOSearchControllerEvents_SinkHelper class

    /// <summary>
    /// The attributes match the other sink helpers: no generated class interface, and hidden in
    /// type libraries.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMOSearchControllerEvents_SinkHelper : _IWMOSearchControllerEvents
    {
        /// <summary>
        /// Holds the Advise cookie for this sink; 0 means none has been stored.
        /// </summary>
        public int m_dwCookie = 0;

        internal _IWMOSearchControllerEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMOSearchControllerEvents_EventProvider class

    sealed partial class _IWMOSearchControllerEvents_EventProvider : _IWMOSearchControllerEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Stays null until Init finds the point for the search-controller event interface.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // A different 16-byte interface ID from the other providers, so this provider binds to
            // its own connection point on the same kind of container.
            Guid g = new Guid(new byte[] { 0x66, 0x18, 0xc2, 0x7c, 0xbf, 0xbe, 0xd4, 0x11, 0xb4, 0x37, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            // A missing point throws COMException here, before the sink list is created.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMOSearchControllerEvents_EventProvider(object container)
        {
            // Fails at once with InvalidCastException when the object is not a connection point
            // container.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Stops a second, finalizer-driven teardown after Dispose has already run it.
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMListItemsEvents_SinkHelper class

    /// <summary>
    /// Exposed to COM only through the list-items event interface, and hidden from type-library
    /// browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _IWMListItemsEvents_SinkHelper : _IWMListItemsEvents
    {
        /// <summary>
        /// Cookie slot for this sink's Advise registration, 0 until set.
        /// </summary>
        public int m_dwCookie = 0;

        internal _IWMListItemsEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMListItemsEvents_EventProvider class

    sealed partial class _IWMListItemsEvents_EventProvider : _IWMListItemsEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Event interface ID for this provider. The Guid constructor throws unless the array
            // holds 16 bytes.
            Guid g = new Guid(new byte[] { 0x39, 0xF5, 0x4a, 0x56, 0x4f, 0x89, 0xD4, 0x11, 0xB3, 0xFB, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            // Any earlier list is discarded, so sinks recorded before a repeated Init are no
            // longer listed.
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMListItemsEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Suppression follows Finalize, so an exception thrown by Finalize leaves the
            // finalizer still registered.
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMSearchItemEvents_SinkHelper class

    /// <summary>
    /// Hidden, interface-only COM class for the search-item events.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMSearchItemEvents_SinkHelper : _IWMSearchItemEvents
    {
        /// <summary>
        /// Holds the cookie that identifies this sink to its connection point.
        /// </summary>
        public int m_dwCookie = 0;

        internal _IWMSearchItemEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMSearchItemEvents_EventProvider class

    sealed partial class _IWMSearchItemEvents_EventProvider : _IWMSearchItemEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Passed by ref to FindConnectionPoint to pick this provider's event interface out of
            // the container.
            Guid g = new Guid(new byte[] { 0x16, 0xf9, 0x50, 0xf5, 0x5f, 0x90, 0xd4, 0x11, 0xb4, 0x03, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMSearchItemEvents_EventProvider(object container)
        {
            // The constructor does not call Init, so m_ConnectionPoint and m_aEventSinkHelpers
            // remain null afterwards.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMObjectTypeSearchEvents_SinkHelper class

    /// <summary>
    /// No class interface and hidden in type libraries, like every sink helper here.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMObjectTypeSearchEvents_SinkHelper : _IWMObjectTypeSearchEvents
    {
        /// <summary>
        /// Advise cookie storage, 0 before registration.
        /// </summary>
        public int m_dwCookie = 0;

        internal _IWMObjectTypeSearchEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMObjectTypeSearchEvents_EventProvider class

    sealed partial class _IWMObjectTypeSearchEvents_EventProvider : _IWMObjectTypeSearchEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Interface ID of the object-type-search event interface this provider connects to.
            Guid g = new Guid(new byte[] { 0xc9, 0x64, 0xa4, 0xba, 0xb0, 0x88, 0xd4, 0x11, 0xb3, 0xfa, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            // A lookup failure raises COMException and leaves m_ConnectionPoint null.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMObjectTypeSearchEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Keeps the finalizer from repeating the teardown that Dispose has just run.
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMSearchProfilesEvents_SinkHelper class

    /// <summary>
    /// COM sees this object only through its search-profiles event interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMSearchProfilesEvents_SinkHelper : _IWMSearchProfilesEvents
    {
        public int m_dwCookie = 0;

        internal _IWMSearchProfilesEvents_SinkHelper()
        {
        }
    }

    #endregion

    #region Class to support URT-COM event connection and disconnection

    sealed partial class _IWMSearchProfilesEvents_EventProvider : _IWMSearchProfilesEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // This provider's event interface ID, built from a 16-byte array the same way as in
            // the other providers.
            Guid g = new Guid(new byte[] { 0x29, 0xa2, 0x01, 0x24, 0xdf, 0xab, 0xd4, 0x11, 0xb4, 0x20, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            // Starts empty; this provider's sink helpers are kept here.
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMSearchProfilesEvents_EventProvider(object container)
        {
            // Stores the container only; the connection point is looked up later by Init.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMFulltextParserEvents_SinkHelper class

    /// <summary>
    /// Interface-only, hidden COM class for fulltext-parser events.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMFulltextParserEvents_SinkHelper : _IWMFulltextParserEvents
    {
        /// <summary>
        /// Cookie for this sink's Advise registration.
        /// </summary>
        public int m_dwCookie = 0;

        internal _IWMFulltextParserEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMFulltextParserEvents_EventProvider class

    sealed partial class _IWMFulltextParserEvents_EventProvider : _IWMFulltextParserEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Event interface ID looked up in the container by the call below.
            Guid g = new Guid(new byte[] { 0x68, 0xb8, 0x40, 0xef, 0x9c, 0xbb, 0xd4, 0x11, 0xb4, 0x35, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMFulltextParserEvents_EventProvider(object container)
        {
            // InvalidCastException here means the object offers no connection points.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            // The existing note explains the direct call; Dispose adds only the finalizer
            // suppression that follows.
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMQuickSearchEvents_SinkHelper class

    /// <summary>
    /// Hidden COM class reached only through the quick-search event interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMQuickSearchEvents_SinkHelper : _IWMQuickSearchEvents
    {
        public int m_dwCookie = 0;

        internal _IWMQuickSearchEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMQuickSearchEvents_EventProvider class

    sealed partial class _IWMQuickSearchEvents_EventProvider : _IWMQuickSearchEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Identifies the quick-search event interface to FindConnectionPoint.
            Guid g = new Guid(new byte[] { 0x22, 0x1d, 0x4f, 0xbe, 0xa8, 0x88, 0xd4, 0x11, 0xb3, 0xfa, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            // Set only after a successful lookup, so it is null whenever Init threw.
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMQuickSearchEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMSearchItemsEvents_SinkHelper class

    /// <summary>
    /// Implements the search-items event interface without a generated class interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMSearchItemsEvents_SinkHelper : _IWMSearchItemsEvents
    {
        public int m_dwCookie = 0;

        internal _IWMSearchItemsEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMSearchItemsEvents_EventProvider class

    sealed partial class _IWMSearchItemsEvents_EventProvider : _IWMSearchItemsEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // The search-items event interface ID. Its bytes differ from the search-item
            // provider's, so the two bind to separate connection points.
            Guid g = new Guid(new byte[] { 0x19, 0xf9, 0x50, 0xf5, 0x5f, 0x90, 0xd4, 0x11, 0xb4, 0x03, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMSearchItemsEvents_EventProvider(object container)
        {
            // Keeps the container for Init; nothing else is set here.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMObjectTypeFieldEvents_SinkHelper class

    /// <summary>
    /// Hidden COM class for object-type-field events, reached only through that interface.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _IWMObjectTypeFieldEvents_SinkHelper : _IWMObjectTypeFieldEvents
    {
        public int m_dwCookie = 0;

        internal _IWMObjectTypeFieldEvents_SinkHelper()
        {
        }
    }

    #endregion

    #region Class to support URT-COM event connection and disconnection

    sealed partial class _IWMObjectTypeFieldEvents_EventProvider : _IWMObjectTypeFieldEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // This provider's event interface ID; a 16-byte array is needed or the Guid
            // constructor throws.
            Guid g = new Guid(new byte[] { 0x88, 0xf8, 0x86, 0x2a, 0x16, 0xb6, 0xd4, 0x11, 0xb4, 0x2f, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMObjectTypeFieldEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Dispose and the finalizer share the Finalize code, and this line stops it from
            // running twice.
            GC.SuppressFinalize(this);
        }
    }
    #endregion
	
    #region Definition of the _IWMSearchProfileEvents_SinkHelper class

    /// <summary>
    /// COM callers see only the search-profile event interface on this object.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _IWMSearchProfileEvents_SinkHelper : _IWMSearchProfileEvents
    {
        public int m_dwCookie = 0;

        internal _IWMSearchProfileEvents_SinkHelper()
        {
        }
    }

    #endregion
	
    #region Definition of the _IWMSearchProfileEvents_EventProvider class

    sealed partial class _IWMSearchProfileEvents_EventProvider : _IWMSearchProfileEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Interface ID for the search-profile events. It is separate from the search-profiles
            // provider's ID, so they bind to different connection points.
            Guid g = new Guid(new byte[] { 0x26, 0xa2, 0x01, 0x24, 0xdf, 0xab, 0xd4, 0x11, 0xb4, 0x20, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMSearchProfileEvents_EventProvider(object container)
        {
            // The cast fails fast for objects that are not connection point containers.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion
	
    #region Definition of the _IWMIndexSearchEvents_SinkHelper class

    /// <summary>
    /// Hidden sink class for index-search events.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _IWMIndexSearchEvents_SinkHelper : _IWMIndexSearchEvents
    {
        public int m_dwCookie = 0;

        internal _IWMIndexSearchEvents_SinkHelper()
        {
        }
    }

    #endregion

    #region Class to support URT-COM event connection and disconnection

    sealed partial class _IWMIndexSearchEvents_EventProvider : _IWMIndexSearchEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Event interface ID that this provider asks the container for.
            Guid g = new Guid(new byte[] { 0xc6, 0x64, 0xa4, 0xba, 0xb0, 0x88, 0xd4, 0x11, 0xb3, 0xfa, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            // A fresh empty list follows each successful lookup.
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMIndexSearchEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    #region Definition of the _IWMObjectTypeFieldsEvents_SinkHelper class

    /// <summary>
    /// Interface-only COM class for object-type-fields events.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IWMObjectTypeFieldsEvents_SinkHelper : _IWMObjectTypeFieldsEvents
    {
        public int m_dwCookie = 0;

        internal _IWMObjectTypeFieldsEvents_SinkHelper()
        {
        }
    }

    #endregion

    #region Class to support URT-COM event connection and disconnection

    sealed partial class _IWMObjectTypeFieldsEvents_EventProvider : _IWMObjectTypeFieldsEvents_Event, IDisposable
    {
        // The private ConnectionPoint container
        private IConnectionPointContainer m_ConnectionPointContainer;

        // The list of event sink helpers;
        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // Interface ID for the object-type-fields events. It is distinct from the singular
            // object-type-field provider's.
            Guid g = new Guid(new byte[] { 0x8b, 0xf8, 0x86, 0x2a, 0x16, 0xb6, 0xd4, 0x11, 0xb4, 0x2f, 0x00, 0x01, 0x02, 0x1F, 0x03, 0x5F });
            
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out connectionPoint);
            
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public _IWMObjectTypeFieldsEvents_EventProvider(object container)
        {
            // Stores the container; Init must run before the connection point is available.
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            Finalize(); // Not a typo, we just want to call the same code
            // Removes this object from finalization once Dispose has torn it down.
            GC.SuppressFinalize(this);
        }
    }
    #endregion
	
    #region BrabeVik Definitions
	
    // Default interface for WMColumnHeader
    [ComImport]
    [Guid("EA6E1396-CA87-11D4-B360-00104B067BB3")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IWMColumnHeader
    {
        /// <summary>
        /// FDual lets callers reach each member through the vtable or late-bound through IDispatch
        /// with its DispId. The BStr return arrives as a managed string.
        /// </summary>
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetColumnName();

        /// <summary>
        /// Returns an int through the vtable, or through IDispatch with DispId 2.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetWidth();

        /// <summary>
        /// DispId 3; the int result is passed back unchanged.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetSortIndex();

        /// <summary>
        /// DispId 4; the value comes back as a plain int.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetVType();

        /// <summary>
        /// DispId 5; another int-returning getter on the same dual interface.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetPos();
    }
	
    // Default interface for WMColumnHeaders
    [ComImport]
    [Guid("EA6E1393-CA87-11D4-B360-00104B067BB3")]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IWMColumnHeaders : IEnumerable
    {
        /// <summary>
        /// DispId 0 is the default member, matching DefaultMember("Item"), so late-bound callers
        /// can index the collection directly. The returned object is marshalled as a COM interface
        /// pointer.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        WMColumnHeader Item([In] int lIndex);

        /// <summary>
        /// DispId -4 is the standard new-enum ID. The custom marshaler wraps the COM enumerator in
        /// an IEnumerator so foreach works on the collection, and FRestricted hides the member from
        /// scripting callers.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 2; takes and returns nothing, so a failing HRESULT can surface only as an
        /// exception.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAll();

        /// <summary>
        /// UnmanagedType.Struct on an object parameter marshals it as a VARIANT, so any value a
        /// VARIANT can carry may be passed. The header comes back as an interface pointer.
        /// </summary>
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        WMColumnHeader Add([In, MarshalAs(UnmanagedType.Struct)] object newItem);
    }
	
    // Default interface for WMFulltextParser
    [ComImport]
    [Guid("EF40B866-BB9C-11D4-B435-0001021F035F")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IWMFulltextParser
    {
        /// <summary>
        /// Both the input and the result are marshalled as BSTRs, so managed strings cross
        /// unchanged in content.
        /// </summary>
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string Parse([In, MarshalAs(UnmanagedType.BStr)] string szInput);

        /// <summary>
        /// The session argument is marshalled as an IDispatch pointer, so the object passed must be
        /// exposable through IDispatch.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CreateParser([In, MarshalAs(UnmanagedType.IDispatch)] object lpDispSession);

        /// <summary>
        /// DispId 3; a BSTR in and a BSTR out, like Parse but bound to a different dispatch ID.
        /// </summary>
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetChunks([In, MarshalAs(UnmanagedType.BStr)] string szInputSearchterm);
    }
    #endregion
}
