' Stand-in for the maker's UI framework (CALRENOR.SC.UI): the enums the screens name (the union of every spelling they use).

Namespace CALRENOR.SC.UI
    Public Enum ActionTypes
        Save
        Delete
        Print
    End Enum

    ' Control, Detail, Range1: the listed controls are kept, the rest is cleared; DataMemberAttribute: the listed ones are cleared.
    Public Enum AppliedRangeTypes
        Control
        Detail
        Range1
        DataMemberAttribute
    End Enum

    Public Enum ButtonTypes
        Normal
        Search
        Save
        Delete
        Print
        Excel
        Find
        Inquiry
        Transfer
        SearchData
        PrintData
        ExcelData
        ExcelDown
        btnNew
        btnRetrieve
        btnPrint
        btnExcel
    End Enum

    Public Enum ComboBoxItemLoadingModes
        None
        WHEN_KEYDOWN
        OnLoad
        Direct
        InitialField
        NonInitialField
        Code
        AutoStartLoadingOnDrop
        ManualStartLoading
        NoneDefaultItem
        LoadingDefault
        ExcludeDefault
        Include
        Database
        Parent
        [Static]
    End Enum

    Public Enum DataStates
        None
        Normal
        Browse
        Browsing
        Display
        Query
        ReadyToEdit
        Modified
        RowSelected
        Append
        Insert
        Inserted
        Inserting
        NewRegistration
        Edit
        Update
        Updating
        ReadyToModify
    End Enum

    Public Enum NavigatedWindowModes
        Normal
        Popup
        AllowOpenNewWindow
    End Enum

    Public Enum TextCasings
        None
        Normal
        [Default]
        Upper
        UpperCase
    End Enum

    ' The MDI host: opens a screen of the program by its class name and returns it (Nothing when it is not one).
    Public Interface IMainForm
        Function NavigateTo(name As String, mode As NavigatedWindowModes, flag As Boolean) As Object
    End Interface
End Namespace
