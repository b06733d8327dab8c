/*
 * Wraps a late-bound windream COM session. The constructor creates a server browser, then Init
 * creates session and connect objects for the server that browser reports, logs in if needed and
 * caches the document object types. The query methods mostly go through the cached session with
 * late-bound calls such as GetWMObjectByName, so they only work after Init has succeeded. Every
 * public method catches its own exceptions, usually shows a message box, and returns a fallback
 * value (false, 0, an empty string or null) instead of throwing. ExistIndexInObjekttyp builds on
 * GetIndicesByObjecttype, and GetObjecttypesAsStrings reads the types that Init cached.
 */
#region

using System;
using System.Collections;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using WINDREAMLib;
using WMOBRWSLib;

#endregion

namespace CALDATOR
{
    public class ClassWindream_allgemein
    {
        #region Fields

        private const int DEBUG = 0;
        private const int AUS = 0;
        private const int WINDREAM = 1;
        private const int VARIABLEN = 2;
        /// <summary>
        /// Held as plain object, so every call on it goes through NewLateBinding; Init sets it
        /// before the login steps use it.
        /// </summary>
        public object oConnect;

        /// <summary>
        /// Set by Init and possibly replaced by LoginSession's copy-back; nearly every query method
        /// reads it.
        /// </summary>
        public object oSession;

        /// <summary>
        /// Created in the constructor before Init runs, because Init asks it for the current server
        /// name.
        /// </summary>
        public ServerBrowser oBrowser;
        /// <summary>
        /// Filled only inside Init's login branch, so it stays null when the session already
        /// reported being logged in or when Init failed before that step.
        /// </summary>
        public WMObjects oDokumentTypen;

        #endregion

        public ClassWindream_allgemein()
        {
            // Instantiates the COM class registered under this CLSID and casts it to
            // ServerBrowser; no try surrounds this, so a missing registration or a failed cast
            // throws out of the constructor.
            oBrowser =
                (ServerBrowser)
                Activator.CreateInstance(
                    Type.GetTypeFromCLSID(new Guid("25B519A8-6DCA-11D4-B815-00104BB52DEA")));
            if (!(Init()))
            {
                Interaction.MsgBox(
                    "Es trat ein Fehler bei der Initialisierung der Klasse windream auf. Bitte prüfen Sie ob der windream-Server aktiv ist und alle Dienste gestartet sind.",
                    MsgBoxStyle.Exclamation, "Fehler bei Initialisierung");
                // A failed Init ends the whole process right after the message, so any instance
                // that survives construction is one whose Init returned true.
                Process.GetCurrentProcess().Kill();
            }
        }

        public bool Init()
        {
            try
            {
                try
                {
                    // GetCurrentServer is called here and again for the log line; on failure it
                    // shows its own message and returns an empty string, which is then passed on
                    // as the server name.
                    oSession = Interaction.CreateObject("Windream.WMSession", GetCurrentServer());
                    if (!ModuleMySettings.LogErrorsOnly)
                        ClassLogger.Add(" >> windream-Server: '" + GetCurrentServer() + "'", false);
                    // An empty server argument makes CreateObject create the connect object on the
                    // local machine.
                    oConnect = Interaction.CreateObject("Windream.WMConnect", "");
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Exception ex2 = ex;

                    ProjectData.ClearProjectError();
                    // A failure creating either object returns false with no message here; the
                    // constructor then shows its generic one.
                    return false;
                }

                // Login runs only when the session does not report itself as logged in; IsLoggedIn
                // also returns false on error, which leads into this branch too.
                if (!IsLoggedIn())
                {
                    // ModuleID and MinReqVersion are set on the connect object before
                    // LoginSession, so the login call sees them.
                    NewLateBinding.LateSet(oConnect, null, "ModuleID", new object[] {0}, null, null);
                    NewLateBinding.LateSet(oConnect, null, "MinReqVersion", new object[] {"3"}, null, null);
                    object[] array = {oSession};
                    object[] array2 = array;
                    bool[] array3 = new bool[1];
                    array3[0] = true;
                    // LoginSession gets the session by reference: array3 marks argument 0 for
                    // copy-back, and array2 is the same array as array, so it yields the possibly
                    // replaced session.
                    NewLateBinding.LateCall(oConnect, null, "LoginSession", array, null, null, array3, true);
                    if (array3[0])
                    {
                        oSession = RuntimeHelpers.GetObjectValue(array2[0]);
                    }
                    // Success is judged by reading aLoggedin afterwards, not by a result of
                    // LoginSession; false shows a message and ends Init with false.
                    if (Operators.ConditionalCompareObjectEqual(
                        NewLateBinding.LateGet(oSession, null, "aLoggedin", new object[0], null, null, null), false, false))
                    {
                        Interaction.MsgBox("Es konnte keine Verbindung mit dem windream-Server hergestellt werden",
                            MsgBoxStyle.Exclamation, "Verbindung konnte nicht hergestellt werden");
                        return false;
                    }
                    if (!ModuleMySettings.LogErrorsOnly)
                    {
                        string text = " >> windream-Version: '";
                        object left = oSession;
                        string memberName = "GetSystemInfo";
                        object[] args = new object[1];
                        args[0] = "WindreamVersion";
                        // Builds the log text by concatenating the late-bound GetSystemInfo result
                        // between quotes; it is skipped entirely when only errors are logged.
                        ClassLogger.Add(
                            Conversions.ToString(Operators.ConcatenateObject(
                                Operators.ConcatenateObject(text,
                                    NewLateBinding.LateGet(left, null, memberName, args, null, null, null)), "'")), false);
                    }
                    try
                    {
                        object oSession = this.oSession;
                        string memberName2 = "SwitchEvents";
                        object[] args = new object[2];
                        // Switches off the session's need-index event before the types are read;
                        // if this call or the type lookup throws, Init returns false without a
                        // message.
                        args[0] = WMCOMEvent.WMCOMEventWMSessionNeedIndex;
                        args[1] = false;
                        NewLateBinding.LateCall(oSession, null, memberName2, args, null, null, null, true);
                        this.oDokumentTypen =
                            (WMObjects) NewLateBinding.LateGet(this.oSession, null, "GetWMObjectTypes", new object[]
                            {
                                WMEntity.WMEntityDocument
                            }, null, null, null);
                    }
                    catch (Exception ex3)
                    {
                        ProjectData.SetProjectError(ex3);
                        Exception ex4 = ex3;

                        ProjectData.ClearProjectError();
                        return false;
                    }
                }
                // Reached both after a fresh login and when the session was already logged in.
                return true;
            }
            catch (Exception ex5)
            {
                ProjectData.SetProjectError(ex5);
                // This specific COM error number gets the insufficient-version message together
                // with Err().Description; every other exception is shown as a login error with its
                // message.
                if (Information.Err().Number == -2147220985)
                {
                    Interaction.MsgBox(
                        "Die installierte windream-Version ist nicht ausreichend für den Betrieb der Tool Collection für windream.\r\nBitte kontaktieren Sie SelviRex.\r\n\r\nFehlernachricht:\r\n" +
                        Information.Err().Description, MsgBoxStyle.Exclamation, "Unzureichende windream-Version");
                }
                else
                {
                    Interaction.MsgBox("Fehlernachricht:\r\n" + ex5.Message, MsgBoxStyle.Critical,
                        "Fehler beim Login an windream");
                }
                ProjectData.ClearProjectError();
                return false;
            }
        }

        public WMObjects GetObjecttypesAsObjects()
        {
            try
            {
                // Returns Init's cache without contacting the server, so it is null whenever Init
                // never set it.
                return this.oDokumentTypen;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox("Fehlernachricht:\r\n" + ex2.Message, MsgBoxStyle.Critical,
                    "Fehler beim Auslesen der Objekttypen");
                ProjectData.ClearProjectError();
                return null;
            }
        }

        /// <summary>
        /// The array has Count slots and the loop runs from 0 to Count - 1, so for 3
        /// types it reads items 0 to 2; any exception leads to a message box and null.
        /// </summary>
        public string[] GetObjecttypesAsStrings()
        {
            try
            {
                // If the cache is null, reading Count throws and the catch shows a message and
                // returns null.
                string[] array = new string[this.oDokumentTypen.Count];
                int num = this.oDokumentTypen.Count - 1;
                for (int i = 0; i <= num; i++)
                {
                    checked
                    {
                        array[i] = this.oDokumentTypen.Item(i).aName;
                    }
                }
                return array;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox("Fehlernachricht:\r\n" + ex2.Message, MsgBoxStyle.Critical,
                    "Fehler beim Auslesen der Objekttypen als String");
                ProjectData.ClearProjectError();
                return null;
            }
        }

        public int GetTypeOfIndex(string indexname)
        {
            try
            {
                // copyBack marks only the name (index 1) as by-reference, so a name the server
                // writes back replaces indexname; the entity argument is passed by value.
                object[] args = {WMEntity.WMEntityAttribute, indexname};
                bool[] copyBack = {false, true};
                object left =
                    NewLateBinding.LateGet(this.oSession, null, "GetWMObjectByName", args, null, null, copyBack);
                if (copyBack[1])
                    indexname = (string) Conversions.ChangeType(args[1], typeof(string));
                object value = RuntimeHelpers.GetObjectValue(left);
                object right =
                    RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(value, null,
                        "getVariableValue", new object[]
                        {
                            "dwAttrType"
                        }, null, null, null));
                // The attribute's dwAttrType is converted to int; any exception along the way
                // returns 0 without a message, so callers cannot tell a type of 0 from a failure.
                return Conversions.ToInteger(right);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                ProjectData.ClearProjectError();
                return 0;
            }
        }

        public string[] GetIndicesByObjecttype(string Objecttype_name)
        {
            try
            {
                object[] args = {WMEntity.WMEntityObjectType, Objecttype_name};
                bool[] copyBack = {false, true};
                object left =
                    NewLateBinding.LateGet(this.oSession, null, "GetWMObjectByName", args, null, null, copyBack);
                if (copyBack[1])
                    Objecttype_name = (string) Conversions.ChangeType(args[1], typeof(string));
                // A non-WMObject result makes this cast throw, which lands in the catch with a
                // message and null.
                WMObject wmObject = (WMObject) left;
                // Each entry of TypeAttributes is a link object; the first item of its own
                // Attribute relation is the index whose name is stored.
                IWMObjectRelation wmObjectRelationByName = wmObject.GetWMObjectRelationByName("TypeAttributes");
                // Count - 1 + 1 is just Count, so a type without attributes yields an empty array
                // rather than null.
                string[] array = new string[wmObjectRelationByName.Count - 1 + 1];
                int num = wmObjectRelationByName.Count - 1;
                for (int i = 0; i <= num; i++)
                {
                    WMObject wmObject2 = wmObjectRelationByName.Item(i);
                    WMObjectRelationClass wmObjectRelationClass =
                        (WMObjectRelationClass) (object) wmObject2.GetWMObjectRelationByName("Attribute");
                    WMObject wmObject3 = wmObjectRelationClass.Item(0);
                    array[i] = wmObject3.aName;
                }
                // Sorted with the default string comparer, so names such as Kunde, Betrag, Datum
                // come back as Betrag, Datum, Kunde whatever order the server uses.
                Array.Sort<string>(array);
                return array;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(ex2.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen der windream-Indexe");
                ProjectData.ClearProjectError();
                return null;
            }
        }

        public WMObject GetObjecttypeByName(string objekttypName)
        {
            try
            {
                // Fetches the document types anew instead of using oDokumentTypen, so the result
                // reflects the server at call time.
                WMObjects wMObjects =
                    (WMObjects)
                    NewLateBinding.LateGet(this.oSession, null, "GetWMObjectTypes", new object[]
                    {
                        WMEntity.WMEntityDocument
                    }, null, null, null);

                foreach (WMObject wMObject in wMObjects)
                {

                    // CompareString with false compares binary, so Rechnung does not match
                    // rechnung; the first matching type is returned.
                    if (Operators.CompareString(wMObject.aName, objekttypName, false) == 0)
                        return wMObject;

                }
            }

            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(
                    "Es konnte ein Objekttyp nicht erstellt werden.\r\n\r\nFehlernachricht:\r\n" + ex2.Message,
                    MsgBoxStyle.Exclamation, "Objekttyp konnte nicht erstellt werden");
                ProjectData.ClearProjectError();
                return null;
            }

            // No match returns null without a message, the same value the catch returns.
            return null;
        }

        public bool ExistIndexInObjekttyp(string objekttyp, string indexname)
        {
            try
            {
                // GetIndicesByObjecttype already shows its own message and returns null on
                // failure, which becomes false here.
                string[] indices = this.GetIndicesByObjecttype(objekttyp);
                if (indices == null)
                    return false;
                foreach (string index in indices)
                {
                    // Same binary, case-sensitive comparison as GetObjecttypeByName.
                    if (Operators.CompareString(index, indexname, false) == 0)
                        return true;
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(
                    "Beim Prüfen ob ein Index für einen Objekttypen existiert, ist ein Fehler aufgetreten.\r\n\r\nFehlernachricht:\r\n" +
                    ex2.Message, MsgBoxStyle.Critical,
                    "Fehler beim Prüfen auf Existenz eines Index in einem Objekttyp");
                ProjectData.ClearProjectError();
            }
            return false;
        }

        public bool IsLoggedIn()
        {
            try
            {
                // A null or broken session makes the late-bound read throw, which shows a message
                // and returns false.
                return Conversions.ToBoolean(NewLateBinding.LateGet(oSession, null, "aLoggedin", new object[0], null, null, null));
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(
                    "Es konnte nicht erfolgreich geprüft werden, ob das Programm am windream-Server angemeldted ist.\r\n\r\nFehlernachricht:\r\n" +
                    ex2.Message, MsgBoxStyle.Critical, "Fehler bei Loggedin-Prüfung");
                ProjectData.ClearProjectError();
                return false;
            }
        }

        public string GetCurrentServer()
        {
            try
            {
                return oBrowser.GetCurrentServer();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(
                    "Der aktuell gewählte windream-Server konnte nicht ausgelesen werden.\r\n\r\nFehlernachricht:\r\n" +
                    ex2.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen des windream-Servers");
                ProjectData.ClearProjectError();
                // The empty string is the failure value that Init then passes on as the server
                // name.
                return "";
            }
        }

        public object GetValuesfromAuswahlliste(string _auswahlliste)
        {
            try
            {
                // Same by-reference handling as the other lookups: only the list name at index 1
                // is copied back.
                object[] args = {WMEntity.WMEntityChoiceList, _auswahlliste};
                bool[] copyBack = {false, true};
                object obj =
                    RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(oSession, null, "GetWMObjectByName", args,
                        null, null, copyBack));
                if (copyBack[1])
                    _auswahlliste = (string) Conversions.ChangeType(args[1], typeof(string));

                // Continues only when the VB Err number is zero and TypeName reports the lookup
                // result is not Nothing; the non-short-circuit & evaluates both sides.
                if (Information.Err().Number == 0 &
                    !(Operators.CompareString(Versioned.TypeName(RuntimeHelpers.GetObjectValue(obj)), "Nothing", false) ==
                      0))
                {
                    // vItems is read once and enumerated twice: the first pass only counts, so the
                    // array can be sized exactly before the second pass fills it.
                    object enumerable =
                        RuntimeHelpers.GetObjectValue(NewLateBinding.LateGet(obj, null, "GetVariableValue", new object[]
                        {
                            "vItems"
                        }, null, null, null));
                    int num = 0;
                    IEnumerator enumerator = ((IEnumerable) enumerable).GetEnumerator();
                    try
                    {
                        while (enumerator.MoveNext())
                        {
                            if (NewLateBinding.LateGet(obj, null, "aName", new object[0], null, null, null) != null)
                            {
                                num = checked(num + 1);
                            }
                        }
                    }
                    finally
                    {
                        IDisposable disposable;
                        // The enumerator is disposed only when it implements IDisposable, the same
                        // cleanup a foreach performs.
                        if ((disposable = (enumerator as IDisposable)) != null)
                        {
                            disposable.Dispose();
                        }
                    }
                    // num - 1 + 1 equals num; for example, three counted entries give a three-slot
                    // array that num2 fills at 0, 1 and 2.
                    object[] array = new object[checked(num - 1 + 1)];
                    int num2 = 0;
                    IEnumerator enumerator2 = ((IEnumerable) enumerable).GetEnumerator();
                    try
                    {
                        while (enumerator2.MoveNext())
                        {
                            object objectValue = RuntimeHelpers.GetObjectValue(enumerator2.Current);
                            if (NewLateBinding.LateGet(obj, null, "aName", new object[0], null, null, null) != null)
                            {
                                array[num2] = RuntimeHelpers.GetObjectValue(objectValue);
                                num2 = checked(num2 + 1);
                            }
                        }
                    }
                    finally
                    {
                        IDisposable disposable2;
                        if ((disposable2 = (enumerator2 as IDisposable)) != null)
                        {
                            disposable2.Dispose();
                        }
                    }
                    // Returned typed as object although it holds an object[], so callers must cast
                    // it.
                    return array;
                }
                // Reached when the lookup gave Nothing or Err was set; the message shows the name
                // after any copy-back, and the method returns null.
                Interaction.MsgBox("Auswahlliste: " + _auswahlliste + " nicht gefunden!", MsgBoxStyle.Critical, "Fehler:");
                return null;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex2 = ex;

                Interaction.MsgBox(ex2.Message, MsgBoxStyle.Critical, "Fehler in GetValuesfromAuswahlliste:");
                ProjectData.ClearProjectError();
                return null;
            }
        }
    }
}
