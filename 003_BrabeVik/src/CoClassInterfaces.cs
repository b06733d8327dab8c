namespace BrabeVik
{
    using System.Runtime.InteropServices;

    // Coclass interfaces, as a type library import lays them out: each carries the IID of its
    // class's default interface, adds no members and joins the class's event interface. CoClass
    // names the class where the repository has one. Members missing from a dispatchable default
    // interface (for example the controller's SearchProfileTargetProgID) are bound late by VB.

    [ComImport, Guid("BE4F1D20-88A8-11D4-B3FA-0001021F035F"), CoClass(typeof(WMQuickSearchClass))]
    public interface WMQuickSearch : IWMQuickSearch, _IWMQuickSearchEvents_Event
    {
    }

    [ComImport, Guid("BAA464C7-88B0-11D4-B3FA-0001021F035F"), CoClass(typeof(WMObjectTypeSearchClass))]
    public interface WMObjectTypeSearch : IWMObjectTypeSearch, _IWMObjectTypeSearchEvents_Event
    {
    }

    /// <summary>
    /// The repository has no class for the index search; the object comes from CreateObject.
    /// </summary>
    [ComImport, Guid("BAA464C4-88B0-11D4-B3FA-0001021F035F")]
    public interface WMIndexSearch : IWMIndexSearch, _IWMIndexSearchEvents_Event
    {
    }

    [ComImport, Guid("7CC21864-BEBF-11D4-B437-0001021F035F"), CoClass(typeof(WMOSearchControllerClass))]
    public interface WMOSearchController : IWMOSearchController, _IWMOSearchControllerEvents_Event
    {
    }

    [ComImport, Guid("EF40B866-BB9C-11D4-B435-0001021F035F"), CoClass(typeof(WMFulltextParserClass))]
    public interface WMFulltextParser : IWMFulltextParser, _IWMFulltextParserEvents_Event
    {
    }

    [ComImport, Guid("564AF537-894F-11D4-B3FB-0001021F035F"), CoClass(typeof(WMListItemsClass))]
    public interface WMListItems : IWMListItems, _IWMListItemsEvents_Event
    {
    }

    [ComImport, Guid("564AF534-894F-11D4-B3FB-0001021F035F")]
    public interface WMListItem : IWMListItem, _IWMListItemEvents_Event
    {
    }

    [ComImport, Guid("F550F914-905F-11D4-B403-0001021F035F")]
    public interface WMSearchItem : IWMSearchItem, _IWMSearchItemEvents_Event
    {
    }

    [ComImport, Guid("F550F917-905F-11D4-B403-0001021F035F")]
    public interface WMSearchItems : IWMSearchItems, _IWMSearchItemsEvents_Event
    {
    }

    [ComImport, Guid("2401A224-ABDF-11D4-B420-0001021F035F")]
    public interface WMSearchProfile : IWMSearchProfile, _IWMSearchProfileEvents_Event
    {
    }

    [ComImport, Guid("2401A227-ABDF-11D4-B420-0001021F035F")]
    public interface WMSearchProfiles : IWMSearchProfiles, _IWMSearchProfilesEvents_Event
    {
    }

    [ComImport, Guid("2A86F886-B616-11D4-B42F-0001021F035F"), CoClass(typeof(WMObjectTypeFieldClass))]
    public interface WMObjectTypeField : IWMObjectTypeField, _IWMObjectTypeFieldEvents_Event
    {
    }

    [ComImport, Guid("2A86F889-B616-11D4-B42F-0001021F035F"), CoClass(typeof(WMObjectTypeFieldsClass))]
    public interface WMObjectTypeFields : IWMObjectTypeFields, _IWMObjectTypeFieldsEvents_Event
    {
    }

    [ComImport, Guid("EA6E1396-CA87-11D4-B360-00104B067BB3"), CoClass(typeof(WMColumnHeaderClass))]
    public interface WMColumnHeader : IWMColumnHeader
    {
    }

    [ComImport, Guid("EA6E1393-CA87-11D4-B360-00104B067BB3"), CoClass(typeof(WMColumnHeadersClass))]
    public interface WMColumnHeaders : IWMColumnHeaders
    {
    }
}
