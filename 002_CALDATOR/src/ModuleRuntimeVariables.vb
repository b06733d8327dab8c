Namespace CALDATOR
''' <summary>
''' Module members are shared process-wide; every form reads and writes this one state, so values
''' persist between profiles until overwritten.
''' </summary>
Module ModuleRuntimeVariables

    Public CURRENT_ProfilGUID As Integer 'Im ausgewählten Profil enthaltene ID
    Public CURRENT_ProfilName As String 'Im Profil angegebener Text
    Public CURRENT_HTML_DOC As String 'Aktuelles HTML-Dokument
    Public CURRENT_DOC_ID As Integer ' Die Dokumenten-ID im aktuellen Datensatz
    Public CURRENT_USERID As Object 'Die Benutzer-ID im aktuellen Datensatz 
    Public CURRENT_INDEX_ID As Integer 'Der aktuelle Werkgroup Index
    Public CURRENT_OBJECTTYPE As String 'Der Objekttyp des aktuellen Datensatzes
    Public CURRENT_DESIGN_TYPE As String 'ermöglicht es zu erkennen was für eine Anwendung es ist
    Public CURRENT_SQL_CON As Integer 'Aktuell verwendete SQL Config ID
    Public CURRENT_SQL_COMAMND As String 'Aktuell SQL Befehl
    Public CURRENT_DT_SQL_CONFIG_TABLE As DataTable 'Datatable aller SQL KOnfigurationen
    Public CURRENT_CONTROL_ID As Integer ' Aktuell angeklickte Control ID
    ''' <summary>
    ''' Declared without a type, so it is an Object that starts as an empty string.
    ''' </summary>
    Public ERROR_STATE = ""
    Public USER_IS_ADMIN As Boolean = False
    Public LICENSE_COUNT As Integer = 0
    Public LICENSE_EXPIRED As Boolean = False
    Public LICENSE_PROFILES As Integer = 0
    Public USERCOUNT_LOGGED_IN As Integer = 0
End Module
End Namespace
