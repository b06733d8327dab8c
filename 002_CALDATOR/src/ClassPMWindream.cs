/*
 * Writes typed index values onto WINDREAMLib document objects, sets a single finished flag, runs
 * stored search profiles and reads single index values, all through the session and connection
 * held by the base class. RunIndexing is the main path: it locks the document, looks up each
 * attribute's type code by name, converts the paired value or builds an array for vector types,
 * writes it, then saves and unlocks. SetfinalIndex follows the same lock, type check, write, save
 * and unlock order for one boolean index. GetSearchDocuments asks the search controller built in
 * the constructor which search kind a profile file targets, loads the profile into the matching
 * search object and executes it, and Get_No_Documents counts that result. Most failures are caught
 * and become log lines, message boxes, null, 0 or false rather than exceptions.
 */
using System;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CALDATOR
{
    /// <summary>
    /// Relies on the base class for oSession, oConnect and GetCurrentServer. Every document write
    /// here happens between a lock and an unlock on the document.
    /// </summary>
    public class ClassPMWindream : ClassWindream_allgemein
    {
        /// <summary>
        /// Used in this class only by the catch block of RunIndexing, to store a log entry tied to
        /// the current profile GUID and user name.
        /// </summary>
        private ClassAllgemeineFunktionen allgFunk = new ClassAllgemeineFunktionen();

        #region Constants
        protected const int WMObjectEditModeObject = 31;
        protected const int WMObjectStreamOpenModeReadWrite = 2;
        protected const int WMEntityObjectType = 10;
        protected const int WMEntityDocument = 1;
        private const int WMObjectVariableValueTypeUndefined = 0;
        private const int WMObjectVariableValueTypeString = 1;
        private const int WMObjectVariableValueTypeInteger = 2;
        private const int WMObjectVariableValueTypeFloat = 3;
        private const int WMObjectVariableValueTypeBoolean = 4;
        private const int WMObjectVariableValueTypeDate = 5;
        private const int WMObjectVariableValueTypeFixedPoint = 6;
        private const int WMObjectVariableValueTypeTimeStamp = 7;
        private const int WMObjectVariableValueTypeCurrency = 8;
        private const int WMObjectVariableValueTypeTime = 9;
        private const int WMObjectVariableValueTypeVariant = 10;
        /// <summary>
        /// The type codes below are matched as whole values by the switch in RunIndexing once the
        /// default-value flag is cleared. A code carrying other flag bits therefore reaches only a
        /// case that lists that exact number.
        /// </summary>
        private const int WMObjectVariableValueTypeMask = 0xFFF;
        private const int WMObjectVariableValueFlagMask = unchecked((int)0xFFFFF000);
        /// <summary>
        /// Added to a base type code to form the vector codes that RunIndexing matches, for example
        /// 4096 + 1 = 4097 for a string vector and 4096 + 4 = 4100 for a boolean vector.
        /// </summary>
        private const int WMObjectVariableValueTypeVector = 0x1000;
        /// <summary>
        /// Appears in RunIndexing only as a case on its own, so it matches the exact code 8192 and
        /// no combination with a base type.
        /// </summary>
        private const int WMObjectVariableValueTypeFulltext = 0x2000;
        /// <summary>
        /// Cleared from the type code in RunIndexing before the switch, so 16386 (16384 + 2) is
        /// handled like 2, the integer type.
        /// </summary>
        private const int WMObjectVariableValueTypeDefaultValue = 0x4000;

        /// <summary>
        /// Created once per instance by the constructor and reused by every GetSearchDocuments
        /// call. After CheckSearchProfile is called on it, it reports through
        /// SearchProfileTargetProgID which search object the profile needs.
        /// </summary>
        private BrabeVik.WMOSearchController oController;
        #endregion

        public ClassPMWindream()
        {
            // Creates the COM search controller from its class id. Nothing catches a failure here,
            // so if the class cannot be created, the exception leaves the constructor and no
            // instance is made.
            oController = (BrabeVik.WMOSearchController)Activator.CreateInstance(Type.GetTypeFromCLSID(new Guid("7CC21865-BEBF-11D4-B437-0001021F035F")));
        }

        /// <summary>
        /// Returns a boxed bool: false for null and for the empty string, true for every other
        /// value, including a string of spaces, zero or a non-string object. Callers unwrap the
        /// result with Conversions.ToBoolean.
        /// </summary>
        private object IsNotEmpty(object aValue)
        {
            Type aType;
            if (aValue != null)
            {
                aType = aValue.GetType();
                // Only strings are checked for content. Any other runtime type counts as filled as
                // soon as it is not null.
                if (aType == typeof(string))
                {
                    if ((string)aValue != "") return true;
                    return false;
                }
                return true;
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// Returns the runtime Type of the value and throws on null. A call with a string argument
        /// binds to the string overload below, because C# prefers the more specific parameter type,
        /// so this overload is reached only with non-string arguments.
        /// </summary>
        private object return_type(object _wert)
        {
            return _wert.GetType();
        }

        /// <summary>
        ///  Auslesen von Auswahllisteneinträgen aus WMOBject indizes in WD
        /// </summary>
        /// <param name="listname">Auswahlliste</param>
        /// <returns>Werte in VBarray</returns>
        public object GetValuesfromAuswahlliste(string listname)
        {
            try
            {
                // Looks the selection list up as an attribute entity by name in the base-class
                // session, then reads its "vItems" variable. That value is handed back untouched
                // as whatever array the COM call supplies.
                object _auslesewert = ((dynamic)oSession).GetWMObjectByName(WINDREAMLib.WMEntity.WMEntityAttribute, listname);
                object _wert = ((dynamic)_auslesewert).getVariableValue("vItems");
                return _wert;
            }
            catch (Exception ex)
            {
                // A failure shows a modal message box, which blocks the calling thread until it is
                // closed, and then returns null.
                Interaction.MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in GetValuesfromAuswahlliste:");
                return null;
            }
        }

        /// <summary>
        /// Gibt den WindreamType eines Indexes aus
        /// </summary>
        /// <param name="Indexname">Name des Index</param>
        /// <returns>Datentyp des Index</returns>
        public object return_type(string Indexname)
        {
            try
            {
                // Reads the attribute's "dwAttrType" code and returns it as its decimal text, for
                // example "4100" for a boolean vector. The string is boxed as object.
                object _auslesewert = ((dynamic)((dynamic)oSession).GetWMObjectByName(WINDREAMLib.WMEntity.WMEntityAttribute, Indexname)).getVariableValue("dwAttrType");
                return _auslesewert.ToString();
            }
            catch (Exception ex)
            {
                // On failure, shows a modal message box and returns the empty string, not null.
                Interaction.MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Return_Type:");
                return "";
            }
        }

        /// <summary>
        /// Indizes and aValues are paired by position: for scalar index types aValues[x] is written
        /// to Indizes[x], so aValues needs at least as many entries as Indizes; otherwise the
        /// indexing throws and the catch returns false. Returns boxed true after a full save, false
        /// on any failure, and null when either array is null. A failure after some indexes were
        /// written still saves those earlier writes. Failure text is left in
        /// frmValidator.idxerr_message.
        /// </summary>
        public object RunIndexing(WINDREAMLib.WMObject oDocument, string[] Indizes, object[] aValues)
        {
            object index_success = null;
            object vType = null;

            try
            {
                // When either array is null, the document is not locked or changed and the method
                // falls through to return index_success, which is still null.
                if (Indizes != null & aValues != null)
                {
                    // A document that is already locked is not touched; the else branch logs, sets
                    // the error message and returns false.
                    if (!oDocument.aLocked)
                    {
                        // From here on, each return first calls Save and unlock on the document,
                        // whether it succeeds, fails a conversion or ends in the catch, so the
                        // lock taken here is released on those paths.
                        oDocument.@lock();
                        // Kept in step with the foreach over Indizes and increased at the end of
                        // every pass, including passes whose value is empty, so aValues[x] stays
                        // paired with the current index name.
                        int x = 0;

                        // A single empty value is only logged here. The IsNotEmpty check inside
                        // the loop is what then skips writing it.
                        if (aValues.Length == 1 & Operators.ConditionalCompareObjectEqual(aValues[0], "", false))
                        {
                            if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Indexwert ist leer/Nothing - Keine Indexierung", false);
                        }
                        foreach (string sIndex in Indizes)
                        {
                            string key = sIndex;
                            // The attribute type is fetched before the emptiness check, so an
                            // index name that cannot be found throws even when its value is empty,
                            // and the method ends in the catch with false.
                            object IT_function = ((dynamic)oSession).GetWMObjectByName(WINDREAMLib.WMEntity.WMEntityAttribute, Indizes[x]); // Datentyp des Indexes
                            vType = ((dynamic)IT_function).getVariableValue("dwAttrType");

                            // A null or empty value leaves that index unchanged on the document;
                            // the loop moves on to the next name.
                            if (Conversions.ToBoolean(IsNotEmpty(aValues[x])))
                            {
                                // These flags choose which explicit conversion is applied when the
                                // scalar value is written below. A type that sets none of them is
                                // written as myvalue itself.
                                bool _update_is_int, _update_is_date, _update_is_bool, _update_is_float;
                                _update_is_date = false; _update_is_bool = false; _update_is_float = false; _update_is_int = false;

                                if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" ### Indexierung von Index: " + key + " ####", false);

                                object myvalue = aValues[x];
                                bool have_Vectorfield = false;
                                // Clears only the default-value flag and stores the result back
                                // into vType, which the vector branch and the catch message then
                                // use. Example: 16388 becomes 4, the boolean type, while 4100
                                // (boolean vector) stays 4100.
                                vType = Conversions.ToInteger(vType) & ~WMObjectVariableValueTypeDefaultValue;
                                switch (Conversions.ToInteger(vType))
                                {
                                    case WMObjectVariableValueTypeString:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeString", false);
                                        myvalue = Conversions.ToString(myvalue);
                                        break;

                                    case WMObjectVariableValueTypeInteger:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeInteger", false);

                                        // Information.IsNumeric decides first, so text such as
                                        // "12a" fails cleanly with false after saving the earlier
                                        // writes, while "12" becomes the integer 12.
                                        if (!Information.IsNumeric(myvalue))
                                        {
                                            frmValidator.idxerr_message = "Unerlaubte Eingabe in Numerisches Feld: " + myvalue;
                                            if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Achtung: Value " + myvalue + " kann nicht in Zahl konvertiert werden!", false);
                                            oDocument.Save();
                                            oDocument.unlock();

                                            return false;
                                        }
                                        else
                                        {
                                            myvalue = Conversions.ToInteger(myvalue);
                                            _update_is_int = true;
                                        }
                                        break;

                                    // The value is converted to double here, but _update_is_float
                                    // stays false, so the boxed double is written through the
                                    // general SetVariableValue branch.
                                    case WMObjectVariableValueTypeFloat:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFloat", false);

                                        try
                                        {
                                            // A conversion failure is caught locally, so this case
                                            // returns false directly rather than through the outer
                                            // catch and its log entry.
                                            myvalue = Conversions.ToDouble(myvalue);
                                        }
                                        catch (Exception)
                                        {
                                            frmValidator.idxerr_message = "Could't convert value '" + myvalue + "' to double!";
                                            oDocument.Save();
                                            oDocument.unlock();
                                            return false;
                                        }
                                        break;

                                    case WMObjectVariableValueTypeFixedPoint:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFixedPoint", false);
                                        try
                                        {
                                            myvalue = Conversions.ToDouble(myvalue);
                                        }
                                        catch (Exception)
                                        {
                                            frmValidator.idxerr_message = "Could't convert value '" + myvalue + "' to double!";
                                            oDocument.Save();
                                            oDocument.unlock();
                                            return false;
                                        }
                                        _update_is_float = true;
                                        break;

                                    case WMObjectVariableValueTypeBoolean:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeBoolean", false);
                                        // Any value Conversions.ToBoolean cannot read throws here
                                        // and ends in the outer catch with false.
                                        myvalue = Conversions.ToBoolean(myvalue);

                                        _update_is_bool = true;
                                        break;

                                    case WMObjectVariableValueTypeDate:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeDate", false);

                                        // The value is kept as given and converted with
                                        // Conversions.ToDate only at write time, so date text that
                                        // cannot be read fails there and reaches the outer catch.
                                        _update_is_date = true;
                                        myvalue = myvalue;
                                        break;

                                    case WMObjectVariableValueTypeTimeStamp:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeTimeStamp", false);
                                        // The timestamp value is converted to an integer and then
                                        // written through the general branch, since no update flag
                                        // is set.
                                        myvalue = Conversions.ToInteger(myvalue);
                                        break;

                                    case WMObjectVariableValueTypeCurrency:
                                        ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeCurrency", false);
                                        CurrencyWrapper test_wrapper;
                                        // CurrencyWrapper from System.Runtime.InteropServices
                                        // makes COM interop pass the decimal as a currency value
                                        // instead of a plain decimal.
                                        test_wrapper = new CurrencyWrapper(Conversions.ToDecimal(myvalue));
                                        myvalue = test_wrapper;
                                        break;

                                    case WMObjectVariableValueTypeTime:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeTime", false);
                                        // The time value is passed on unchanged and written as is.
                                        myvalue = myvalue;
                                        break;

                                    case WMObjectVariableValueTypeVariant:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeVariant", false);
                                        myvalue = Conversions.ToString(myvalue);
                                        break;

                                    case WMObjectVariableValueTypeFulltext:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFulltext", false);
                                        myvalue = Conversions.ToString(myvalue);
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeBoolean:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4100 Vektor Boolean", false);
                                        // Vector cases only set the flag here; the array itself is
                                        // built from aValues in the vector branch below.
                                        have_Vectorfield = true;
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeDate:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4101 Vektor Date", false);
                                        have_Vectorfield = true;
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeCurrency:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4104 Vektor Currency", false);
                                        have_Vectorfield = true;
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeString:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4097 Vektor alphanumerisch", false);
                                        have_Vectorfield = true;
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeInteger:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4098 Vektor Numerisch", false);
                                        have_Vectorfield = true;
                                        break;

                                    case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeFloat:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 4099 Vektor Kommazahl", false);
                                        have_Vectorfield = true;
                                        break;

                                    // Handled exactly like the string vector 4097: every value is
                                    // converted to a string in the vector branch.
                                    case 36865:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes: 36865 Vektor alphanumerisch", false);
                                        have_Vectorfield = true;
                                        break;

                                    default:
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Typ des windream-Indexes konnte nicht bestimmt werden!", false);
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Versuch des Auslesens (vType): " + vType, false);
                                        // An unmatched type code still leads to a write, because
                                        // the empty string passes the check below and is set on
                                        // the index.
                                        myvalue = "";
                                        break;
                                }

                                // Korrekter Inhalt?
                                if (!have_Vectorfield)
                                {
                                    if (myvalue.ToString() != null)
                                    {
                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Konvertierter Wert: '" + myvalue.ToString() + "'", false);
                                    }
                                }

                                // Indexieren?
                                if (!have_Vectorfield) // normales Feld indexieren
                                {
                                    if (myvalue.ToString() != null)
                                    {
                                        // The log text is built inside its own try, so a failure
                                        // while formatting it is logged and the write below still
                                        // runs.
                                        try
                                        {
                                            if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Jetzt indexieren: oDocument.SetVariableValue(" + key + ", " + myvalue.ToString() + ")", false);
                                        }
                                        catch (Exception ex)
                                        {
                                            ClassLogger.Add(" >> Unexpected Error in Logging SetVariableValue for " + key + ": " + ex.Message, false);
                                        }
                                        // At most one flag is true, since each case sets at most
                                        // one. The chosen branch converts the value once more to
                                        // the matching .NET type before the COM call.
                                        if (_update_is_int)
                                        {
                                            oDocument.SetVariableValue(key, Conversions.ToInteger(myvalue));
                                        }
                                        else if (_update_is_date)
                                        {
                                            oDocument.SetVariableValue(key, Conversions.ToDate(myvalue));
                                        }
                                        else if (_update_is_bool)
                                        {
                                            oDocument.SetVariableValue(key, Conversions.ToBoolean(myvalue));
                                        }
                                        else if (_update_is_float)
                                        {
                                            oDocument.SetVariableValue(key, Conversions.ToDouble(myvalue));
                                        }
                                        else
                                        {
                                            oDocument.SetVariableValue(key, myvalue);
                                        }

                                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> Index '" + key + "' wurde geschrieben", false);
                                    }
                                    else
                                    {
                                        ClassLogger.Add(" >> Kein Indexwert vorhanden", false);
                                    }
                                }
                                else // Vektorfeld indexieren
                                {
                                    // Unlike the scalar path, a vector is built from every entry
                                    // of aValues, not just aValues[x], so one call can fill a
                                    // multi-value index with the whole array.
                                    if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> VEKTORFELD: Vorbereiten des Arrays", false);
                                    object[] valueArray;
                                    if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeBoolean)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            // Lowercased so that "Wahr", "JA" and "nein" match the
                                            // German cases below. Example: {"Wahr", "nein"}
                                            // becomes {true, false}.
                                            string tempstring = temp.ToString().ToLower();
                                            switch (tempstring)
                                            {
                                                case "falsch":
                                                    temp = false;
                                                    break;
                                                case "wahr":
                                                    temp = true;
                                                    break;
                                                case "nein":
                                                    temp = false;
                                                    break;
                                                case "ja":
                                                    temp = true;
                                                    break;
                                            }
                                            // Strings not matched above, such as "True", go to
                                            // Conversions.ToBoolean as they are; a value it cannot
                                            // read throws into the outer catch.
                                            valueArray[arrayindex] = Conversions.ToBoolean(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeDate)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            // Each entry is converted with Conversions.ToDate; one
                                            // value that cannot be read fails the whole call
                                            // through the outer catch.
                                            valueArray[arrayindex] = Conversions.ToDate(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeCurrency)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            CurrencyWrapper wrapper_temp;
                                            // Each entry is wrapped in its own CurrencyWrapper, so
                                            // every element of the array is passed to COM as a
                                            // currency value.
                                            wrapper_temp = new CurrencyWrapper(Conversions.ToDecimal(temp));
                                            valueArray[arrayindex] = wrapper_temp;
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeString)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            valueArray[arrayindex] = Conversions.ToString(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeInteger)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            // Each entry is converted with Conversions.ToInteger,
                                            // so one non-numeric entry throws into the outer
                                            // catch.
                                            valueArray[arrayindex] = Conversions.ToInteger(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == WMObjectVariableValueTypeVector + WMObjectVariableValueTypeFloat)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            string temp2 = Conversions.ToString(temp);
                                            valueArray[arrayindex] = Conversions.ToDouble(temp2.Replace(".", ","));
                                            arrayindex += 1;
                                        }
                                    }
                                    else if (Conversions.ToInteger(vType) == 36865)
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            valueArray[arrayindex] = Conversions.ToString(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    else
                                    {
                                        valueArray = new object[aValues.Length];
                                        int arrayindex = 0;
                                        foreach (object item in aValues)
                                        {
                                            object temp = item;
                                            valueArray[arrayindex] = Conversions.ToString(temp);
                                            arrayindex += 1;
                                        }
                                    }
                                    // The whole object array is written in a single
                                    // SetVariableValue call for the vector index.
                                    oDocument.SetVariableValue(key, valueArray);
                                    if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" >> 'SetVariableValue' für VEKTOR erfolgreich", false);
                                }
                            }

                            x += 1;
                        }

                        // Save must come before unlock so that every value set in the loop is
                        // stored before the lock is released. Only after both calls does the
                        // result become true.
                        oDocument.Save();
                        oDocument.unlock();
                        if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(" ### Indexierung erfolgreich beendet (Save und Unlock durchgeführt) ###", false);
                        index_success = true;
                    }
                    else
                    {
                        ClassLogger.Add(" ### Dokument ist gesperrt, Indexierung nicht möglich! ###", false);
                        // This message carries the document name, so the reader of idxerr_message
                        // can tell which file was skipped.
                        frmValidator.idxerr_message = "Dokument " + oDocument.aName + " ist gesperrt, Indexierung nicht möglich";
                        return false;
                    }
                }
            }
            catch (Exception ex)
            {
                ClassLogger.Add("ClassSearchResult.RunIndexing - " + ex.Message, true);
                // vType holds the last type code read, with the default-value flag cleared if the
                // loop got that far. This helps tie an unexpected error to the index type being
                // handled.
                frmValidator.idxerr_message = "Unvorhergesehener Fehler in Indexing: " + ex.Message + "\r\n" + "vType: " + Convert.ToString(vType);
                // Besides the local log, a log entry with the current profile GUID and the user
                // name is stored through the shared helper instance.
                allgFunk.Insert_LogEntry(Convert.ToString(ModuleRuntimeVariables.CURRENT_ProfilGUID), "Unvorhergesehener Fehler beim Indexieren der Datei: " + oDocument.aName + " - ERROR: " + ex.Message, Environment.UserName);
                // Saves whatever indexes were already set before the failure, then releases the
                // lock taken above.
                oDocument.Save();
                oDocument.unlock();
                return false;
            }

            return index_success;
        }

        /// <summary>
        /// Sets one boolean index on the document to _state, using the same lock, write, save and
        /// unlock order as RunIndexing. A document that is already locked is only logged and left
        /// for a later run. No result is returned, so callers learn of a skip or failure only
        /// through the log.
        /// </summary>
        public void SetfinalIndex(WINDREAMLib.WMObject oDocument, string Indexname, bool _state)
        {
            try
            {
                if (Indexname != null)
                {
                    if (!oDocument.aLocked)
                    {
                        oDocument.@lock();
                        // The attribute type is read after the lock, so a lookup failure lands in
                        // the catch, which saves and unlocks the document.
                        object auslesewert = ((dynamic)oSession).GetWMObjectByName(WINDREAMLib.WMEntity.WMEntityAttribute, Indexname);
                        object vType = ((dynamic)auslesewert).getVariableValue("dwAttrType");
                        if (Conversions.ToBoolean(IsNotEmpty(Indexname)))
                        {
                            object myvalue = null;
                            if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(">> Typ des windream-Indexes: " + vType.ToString(), true);
                            // Only a boolean index receives _state. For any other type the
                            // document is unlocked and nothing is written.
                            switch (Conversions.ToInteger(vType))
                            {
                                // The raw type code is matched here; unlike in RunIndexing, the
                                // default-value flag is not cleared, so only the exact code 4 is
                                // written, and 16388 falls to the default branch.
                                case WMObjectVariableValueTypeBoolean:
                                    myvalue = _state;
                                    break;
                                default:
                                    ClassLogger.Add(">> Typ des windream-Indexes ist nicht BOOLEAN also Abbruch:", true);
                                    oDocument.unlock();
                                    return;
                            }
                            oDocument.SetVariableValue(Indexname, myvalue);
                            if (!ModuleMySettings.LogErrorsOnly) ClassLogger.Add(">> Index '" + Indexname + "' wurde gesetzt", true);

                            // The value is stored by Save before unlock releases the document,
                            // then the success line is logged.
                            oDocument.Save();
                            oDocument.unlock();
                            ClassLogger.Add(">> DATEI wurde erfolgreich als fertig nachindexiert gekennzeichnet", true);
                        }
                    }
                    else
                    {
                        // A locked document is not changed, and the index is not set in this call.
                        ClassLogger.Add(">> Dokument ist gesperrt, Indexierung erst im nächsten Durchlauf!", true);
                    }
                }
            }
            catch (Exception ex)
            {
                // Any failure is logged, then the document is saved and unlocked. The exception is
                // not passed on to the caller.
                ClassLogger.Add("ClassSearchResult.SetfinalIndex - " + ex.Message, true);
                oDocument.Save();
                oDocument.unlock();
            }
        }

        /// <summary>
        /// Returns the number of documents a stored search profile finds, boxed as object. A
        /// missing profile file shows a message box and returns 0. A search that yields null makes
        /// the Count access throw, and the catch turns that into 0 as well.
        /// </summary>
        public object Get_No_Documents(string Profil, string WD_Search)
        {
            try
            {
                // Checked here so the user gets a visible message. GetSearchDocuments itself would
                // only return null without logging.
                if (!System.IO.File.Exists(WD_Search))
                {
                    ClassLogger.Add(">> Windream Suche für Profil: '" + Profil + "' konnte nicht ausgeführt werden! Die Datei '" + WD_Search + "' existiert nicht!", false);
                    Interaction.MsgBox("Windream Suche für Profil: '" + Profil + "' konnte nicht ausgeführt werden!" + "\r\n" + "Die Datei '" + WD_Search + "' existiert nicht!", MsgBoxStyle.Exclamation, "Achtung:");
                    return 0;
                }
                WINDREAMLib.WMObjects oSearchDocuments = (WINDREAMLib.WMObjects)GetSearchDocuments(WD_Search);

                if (oSearchDocuments.Count > 0)
                {
                    return oSearchDocuments.Count;
                }
                else
                {
                    return 0;
                }
            }
            catch (Exception ex)
            {
                ClassLogger.Add(ex.Message, true);
                return 0;
            }
        }

        /// <summary>
        /// Runs the search stored in the file at wdfLocation and returns the collection produced by
        /// Execute, boxed as object. It returns null when the file does not exist, when the
        /// controller names an unknown search kind, or when any step throws.
        /// </summary>
        public object GetSearchDocuments(string wdfLocation)
        {
            object oSearch;
            string fileName;
            string searchFileLocation;
            if (System.IO.File.Exists(wdfLocation))
            {
                try
                {
                    // Splits at the last backslash. Example: "C:\Suchen\profil.wdf" gives fileName
                    // "profil.wdf" and searchFileLocation "C:\Suchen\" with its trailing
                    // backslash. A path with no backslash gives the whole string as the file name
                    // and an empty location.
                    fileName = wdfLocation.Substring(wdfLocation.LastIndexOf("\\") + 1);
                    searchFileLocation = wdfLocation.Substring(0, wdfLocation.Length - fileName.Length);
                    // Must run before SearchProfileTargetProgID is read on the next line, because
                    // that property reports the target of the profile checked here.
                    oController.CheckSearchProfile(wdfLocation.ToLower());
                    string _progID = oController.SearchProfileTargetProgID;

                    // All three search objects are created on every call, although only the one
                    // matching the ProgID is used afterwards.
                    BrabeVik.WMQuickSearch oQuickSearch = (BrabeVik.WMQuickSearch)Interaction.CreateObject("WMOSrch.WMQuickSearch", "");
                    BrabeVik.WMIndexSearch oIndexSearch = (BrabeVik.WMIndexSearch)Interaction.CreateObject("WMOSrch.WMIndexSearch", "");
                    BrabeVik.WMObjectTypeSearch oObjectSearch = (BrabeVik.WMObjectTypeSearch)Interaction.CreateObject("WMOSrch.WMObjectTypeSearch", "");
                    // Upper-casing makes the ProgID comparison below case-insensitive.
                    string typstr = _progID.ToString().ToUpper();

                    if (typstr == "WMOSRCH.WMQUICKSEARCH")
                    {
                        // Each search gets a new session on the server from GetCurrentServer,
                        // which is then logged in through the base-class connection before the
                        // profile is loaded.
                        oQuickSearch.WMSession = Interaction.CreateObject("Windream.WMSession", GetCurrentServer());
                        ((dynamic)oConnect).LoginSession(oQuickSearch.WMSession);
                        oQuickSearch.ClearSearch();
                        // The folder and the file name are set separately: LoadSearchProfile is
                        // given only the name, resolved against SearchProfilePath.
                        oQuickSearch.SearchProfilePath = searchFileLocation;
                        oQuickSearch.LoadSearchProfile(fileName);
                        oSearch = oQuickSearch.GetSearch();
                    }
                    else if (typstr == "WMOSRCH.WMINDEXSEARCH")
                    {
                        oIndexSearch.WMSession = Interaction.CreateObject("Windream.WMSession", GetCurrentServer());
                        ((dynamic)oConnect).LoginSession(oIndexSearch.WMSession);
                        oIndexSearch.ClearSearch();
                        oIndexSearch.SearchProfilePath = searchFileLocation;
                        oIndexSearch.LoadSearchProfile(fileName);
                        oSearch = oIndexSearch.GetSearch();
                    }
                    else if (typstr == "WMOSRCH.WMOBJECTTYPESEARCH")
                    {
                        oObjectSearch.WMSession = Interaction.CreateObject("Windream.WMSession", GetCurrentServer());
                        ((dynamic)oConnect).LoginSession(oObjectSearch.WMSession);
                        oObjectSearch.ClearSearch();
                        oObjectSearch.SearchProfilePath = searchFileLocation;
                        oObjectSearch.LoadSearchProfile(fileName);
                        oSearch = oObjectSearch.GetSearch();
                    }
                    else
                    {
                        ClassLogger.Add("KEIN GÜLTIGER WINDREAM-SUCHTYP", true);
                        return null;
                    }

                    // Execute runs on the search object returned by GetSearch, not on the loader
                    // object.
                    return ((dynamic)oSearch).Execute();
                }
                catch (Exception ex)
                {
                    ClassLogger.Add("Fehler in GetSearchDocuments - " + ex.Message, true);
                    return null;
                }
            }
            else
            {
                return null;
            }
        }

        /// <summary>
        /// Reads one index value from the document at _fullfilepath and returns it as a string,
        /// boxed as object. Any failure returns null, including a missing document, an unknown
        /// index name or a null value, whose ToString call throws, so callers cannot tell these
        /// cases apart.
        /// </summary>
        public object GetValueforIndex(string _fullfilepath, string _indexname)
        {
            WINDREAMLib.WMObject oDocument;
            object vResult;
            try
            {
                vResult = null;
                oDocument = null;
                // WMEntityDocument (1) selects the document entity for the path lookup in the
                // base-class session.
                oDocument = (WINDREAMLib.WMObject)((dynamic)oSession).GetWMObjectByPath(WMEntityDocument, _fullfilepath);
                vResult = oDocument.GetVariableValue(_indexname);

                return vResult.ToString();
            }
            catch (Exception)
            {
                return null;
            }
        }
    }
}
