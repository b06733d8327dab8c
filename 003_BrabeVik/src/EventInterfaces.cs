/*
 * Declares the COM event plumbing for the search objects. Each event source has three parts: an
 * empty dispinterface that carries the source IID, an `_Event` interface, and a provider class.
 * The `_Event` interface's `ComEventInterface` attribute names both the dispinterface and the
 * provider by type. The coclass interfaces inherit the `_Event` interfaces, so every WM object
 * type that declares one also carries its source's event interface. The three parts of each source
 * only work as a set: renaming or removing one breaks the attribute references in the other two at
 * compile time.
 */
namespace BrabeVik
{
    using System.Runtime.InteropServices;

    // Event interfaces of the 13 event sources, with the IIDs that the providers' Init() asks the
    // connection point container for (EventSinkHelpers.cs). The sink helpers implement them with
    // no members, so no event of these sources is declared, and the _Event interfaces declare no
    // add/remove pairs. Each provider's other part holds only the Finalize that Dispose() calls:
    // with no add/remove, no sink is ever advised, so there is nothing to tear down.

    [ComImport, Guid("564AF536-894F-11D4-B3FB-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMListItemEvents
    {
    }

    /// <summary>
    /// `ComEventInterface` takes the source dispinterface first and the provider type second. The
    /// runtime uses this pair to turn a .NET event add or remove on the `_Event` interface into
    /// calls on the provider, so with no events declared here there is nothing for it to route.
    /// </summary>
    [ComEventInterface(typeof(_IWMListItemEvents), typeof(_IWMListItemEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMListItemEvents_Event
    {
    }

    sealed partial class _IWMListItemEvents_EventProvider
    {
        /// <summary>
        /// A public method without `override` hides `Object.Finalize` instead of overriding it, so
        /// the garbage collector never runs it as a finalizer. It runs only when called directly,
        /// and its empty body releases nothing.
        /// </summary>
        public void Finalize()
        {
        }
    }

    /// <summary>
    /// `InterfaceIsIDispatch` makes this a pure dispinterface: any member added to it is reached
    /// through `IDispatch::Invoke` by its DispId, not through a vtable slot, so each one needs a
    /// DispId.
    /// </summary>
    [ComImport, Guid("7CC21866-BEBF-11D4-B437-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMOSearchControllerEvents
    {
    }

    /// <summary>
    /// This `_Event` interface has no `Guid` and no `ComImport`, so it exists only on the .NET side
    /// and is never queried for on the COM object.
    /// </summary>
    [ComEventInterface(typeof(_IWMOSearchControllerEvents), typeof(_IWMOSearchControllerEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMOSearchControllerEvents_Event
    {
    }

    sealed partial class _IWMOSearchControllerEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    /// <summary>
    /// `FHidden` keeps the type out of type-library browsers and `FDispatchable` marks it as
    /// reachable through `IDispatch`. The `_Event` companion below carries only `FHidden`.
    /// </summary>
    [ComImport, Guid("564AF539-894F-11D4-B3FB-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMListItemsEvents
    {
    }

    [ComEventInterface(typeof(_IWMListItemsEvents), typeof(_IWMListItemsEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMListItemsEvents_Event
    {
    }

    sealed partial class _IWMListItemsEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    /// <summary>
    /// This IID differs from the IID of the `WMSearchItem` coclass interface. The link between the
    /// two is `WMSearchItem` inheriting `_IWMSearchItemEvents_Event`, plus the `ComEventInterface`
    /// attribute that follows.
    /// </summary>
    [ComImport, Guid("F550F916-905F-11D4-B403-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMSearchItemEvents
    {
    }

    [ComEventInterface(typeof(_IWMSearchItemEvents), typeof(_IWMSearchItemEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMSearchItemEvents_Event
    {
    }

    sealed partial class _IWMSearchItemEvents_EventProvider
    {
        /// <summary>
        /// Empty like the other providers, so calling it repeatedly or not at all changes no state.
        /// </summary>
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("BAA464C9-88B0-11D4-B3FA-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMObjectTypeSearchEvents
    {
    }

    /// <summary>
    /// `ObjectTypeSearch` is one of the sources whose coclass interface names a `CoClass`, so a
    /// `new WMObjectTypeSearch()` object already implements this `_Event` interface.
    /// </summary>
    [ComEventInterface(typeof(_IWMObjectTypeSearchEvents), typeof(_IWMObjectTypeSearchEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMObjectTypeSearchEvents_Event
    {
    }

    sealed partial class _IWMObjectTypeSearchEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("2401A229-ABDF-11D4-B420-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMSearchProfilesEvents
    {
    }

    [ComEventInterface(typeof(_IWMSearchProfilesEvents), typeof(_IWMSearchProfilesEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMSearchProfilesEvents_Event
    {
    }

    sealed partial class _IWMSearchProfilesEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    /// <summary>
    /// `WMFulltextParser` joins this source through `_IWMFulltextParserEvents_Event`. If that
    /// inheritance were dropped, this dispinterface would remain declared but no coclass interface
    /// would reference it.
    /// </summary>
    [ComImport, Guid("EF40B868-BB9C-11D4-B435-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMFulltextParserEvents
    {
    }

    [ComEventInterface(typeof(_IWMFulltextParserEvents), typeof(_IWMFulltextParserEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMFulltextParserEvents_Event
    {
    }

    sealed partial class _IWMFulltextParserEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("BE4F1D22-88A8-11D4-B3FA-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMQuickSearchEvents
    {
    }

    /// <summary>
    /// `WMQuickSearch` names `WMQuickSearchClass` as its `CoClass`, so `new WMQuickSearch()` yields
    /// an object that is typed as implementing this interface even though it exposes no events.
    /// </summary>
    [ComEventInterface(typeof(_IWMQuickSearchEvents), typeof(_IWMQuickSearchEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMQuickSearchEvents_Event
    {
    }

    sealed partial class _IWMQuickSearchEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("F550F919-905F-11D4-B403-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMSearchItemsEvents
    {
    }

    [ComEventInterface(typeof(_IWMSearchItemsEvents), typeof(_IWMSearchItemsEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMSearchItemsEvents_Event
    {
    }

    sealed partial class _IWMSearchItemsEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("2A86F888-B616-11D4-B42F-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMObjectTypeFieldEvents
    {
    }

    /// <summary>
    /// The field source and the fields-collection source further down use separate IIDs and
    /// separate providers, so each needs its own set of three declarations.
    /// </summary>
    [ComEventInterface(typeof(_IWMObjectTypeFieldEvents), typeof(_IWMObjectTypeFieldEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMObjectTypeFieldEvents_Event
    {
    }

    sealed partial class _IWMObjectTypeFieldEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("2401A226-ABDF-11D4-B420-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMSearchProfileEvents
    {
    }

    /// <summary>
    /// `WMSearchProfile` and `WMSearchProfiles` both lack a `CoClass`, so their event interfaces
    /// apply only to objects obtained from other calls and then cast, not to objects created with
    /// `new`.
    /// </summary>
    [ComEventInterface(typeof(_IWMSearchProfileEvents), typeof(_IWMSearchProfileEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMSearchProfileEvents_Event
    {
    }

    sealed partial class _IWMSearchProfileEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("BAA464C6-88B0-11D4-B3FA-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMIndexSearchEvents
    {
    }

    /// <summary>
    /// `WMIndexSearch` has no `CoClass` attribute, so it cannot be created with `new`. This event
    /// interface still applies once a COM object is cast to `WMIndexSearch`.
    /// </summary>
    [ComEventInterface(typeof(_IWMIndexSearchEvents), typeof(_IWMIndexSearchEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMIndexSearchEvents_Event
    {
    }

    sealed partial class _IWMIndexSearchEvents_EventProvider
    {
        public void Finalize()
        {
        }
    }

    [ComImport, Guid("2A86F88B-B616-11D4-B42F-0001021F035F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _IWMObjectTypeFieldsEvents
    {
    }

    [ComEventInterface(typeof(_IWMObjectTypeFieldsEvents), typeof(_IWMObjectTypeFieldsEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IWMObjectTypeFieldsEvents_Event
    {
    }

    sealed partial class _IWMObjectTypeFieldsEvents_EventProvider
    {
        /// <summary>
        /// Every provider's `Finalize` in this set has the same empty body, so none of them holds
        /// or frees a connection cookie or sink reference.
        /// </summary>
        public void Finalize()
        {
        }
    }
}
