using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CALDATOR
{
    public partial class frmValidator : System.Windows.Forms.Form
    {

        /// <summary>
        /// Strings aus dem DMS werden zerlegt und im System entsprechend zusammengesetzt
        /// </summary>
        /// <returns>LEER wenn alles ok war spezielle Fehlermeldung wenn etwas schief ging</returns>
        /// <remarks></remarks>
        private object Windream_get_Doc_info()
        {
            object result = default;
            string DMSErstellt;
            string DMSErstelltZeit;
            try
            {
                try
                {
                    DMSErstellt = Conversions.ToString(aktivesDokument.GetVariableValue(Conversions.ToString(ModuleMySettings.IDX_DMS_ERSTELLT)));
                }
                catch (Exception ex) when (ex.Message.Contains("Variable: " + ModuleMySettings.IDX_DMS_ERSTELLT + " not found!"))
                {
                    ClassLogger.Add("1. Ausnahme in Windream_get_Doc_info: Variable: " + ModuleMySettings.IDX_DMS_ERSTELLT + " not found", true);
                    ClassLogger.Add("1. Ausnahme-Fehler: " + ex.Message);
                    if (Operators.ConditionalCompareObjectEqual(ModuleMySettings.IDX_DMS_ERSTELLT, "DMS Created", false))
                    {
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT", "DMS erstellt");
                        ModuleMySettings.IDX_DMS_ERSTELLT = "DMS erstellt";
                        ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT = "DMS erstellt (Zeit)";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS erstellt (Zeit)");
                    }
                    else
                    {
                        ModuleMySettings.IDX_DMS_ERSTELLT = "DMS Created";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT", "DMS Created");
                        ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS Created Time");
                    }
                    DMSErstellt = Conversions.ToString(aktivesDokument.GetVariableValue(Conversions.ToString(ModuleMySettings.IDX_DMS_ERSTELLT)));
                }
                catch (Exception ex)
                {
                    ClassLogger.Add("Fehler in Windream_get_Doc_info 1: " + ex.Message, true);
                    result = "Fehler in Windream_get_Doc_info 1: " + ex.Message;
                    return result;
                }

                if (!ModuleMySettings.LogErrorsOnly)
                    ClassLogger.Add(" >> DMS-Erstellt aus WD: " + DMSErstellt);
                try
                {
                    DMSErstelltZeit = Conversions.ToString(aktivesDokument.GetVariableValue(Conversions.ToString(ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT)));
                }
                catch (Exception ex) when (ex.Message.Contains("Variable: " + ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT + " not found!"))
                {
                    ClassLogger.Add("1. Ausnahme in Windream_get_Doc_info: Variable: " + ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT + " not found", true);
                    if (Operators.ConditionalCompareObjectEqual(ModuleMySettings.IDX_DMS_ERSTELLT, "DMS Created", false))
                    {
                        ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT = "DMS erstellt (Zeit)";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS erstellt (Zeit)");
                    }
                    else
                    {
                        ModuleMySettings.IDX_DMS_ERSTELLT = "DMS Created";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT", "DMS Created");
                        ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time";
                        ModuleMySettings.SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS Created Time");
                    }
                    DMSErstelltZeit = Conversions.ToString(aktivesDokument.GetVariableValue(Conversions.ToString(ModuleMySettings.IDX_DMS_ERSTELLT_ZEIT)));
                }
                catch (Exception ex)
                {
                    ClassLogger.Add("Fehler in Windream_get_Doc_info 3: " + ex.Message, true);
                    result = "Fehler in Windream_get_Doc_info 3: " + ex.Message;
                    return result;
                }

                if (!ModuleMySettings.LogErrorsOnly)
                    ClassLogger.Add(" >> DMSErstelltZeit aus WD: " + DMSErstelltZeit);
                if (DMSErstelltZeit.Length > 11)
                    txtErstellt.Text = DMSErstellt + " " + DMSErstelltZeit.Substring(10);
                else
                {
                    txtErstellt.Text = DMSErstellt + " " + DMSErstelltZeit;
                }

                result = "";
            }
            catch (Exception ex)
            {
                ClassLogger.Add("Fehler in Windream_get_Doc_info (GENERELL): " + ex.Message, true);
                result = "Fehler in Windream_get_Doc_info (GENERELL): " + ex.Message;
            }

            return result;
        }

        ///<summary>
        /// Profilmodul: Rückgabe des Indexwerts "aus dem Vektor"
        ///</summary>
        ///<param name="VKTBezeichner">Profilbezeichner, z.B. "KundenNr" in der Form "[%VKT" + Profilbezeichner + "%]"</param>
        ///<returns>Wert</returns>
        private object ReturnVektor_IndexValue(string VKTBezeichner)
        {
            string[] strVKTWertListe = default;
            object RückgabeWert = default;
            try
            {
                var strVKTWert = VKTBezeichner.Replace("[%VKT", "");
                int iArray = 0;
                object argobj = RuntimeHelpers.GetObjectValue(aktivesDokument.GetVariableValue(Conversions.ToString(PROFIL_VEKTORINDEX)));
                if (argobj is object && argobj.GetType().ToString().Contains("System.Object"))
                {
                    foreach (var oVektorIndex in (IEnumerable)argobj)
                    {
                        if (oVektorIndex is object)
                        {
                            Array.Resize(ref strVKTWertListe, checked(iArray + 1));
                            strVKTWertListe[iArray] = oVektorIndex.ToString();
                            iArray = checked(iArray + 1);
                        }
                    }

                    IEnumerable<string> argobj2 = System.Linq.Enumerable.Reverse(strVKTWertListe);
                    foreach (var strVektorIndex in argobj2)
                    {
                        var sVektorIndex = strVektorIndex;
                        string StrVktPart = sVektorIndex.ToString();
                        string[] strVktPartWert = Strings.Split(StrVktPart, Delimiter, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                        if (Operators.CompareString(strVktPartWert[1].ToString().ToLower(), strVKTWert.ToLower(), false) == 0)
                        {
                            RückgabeWert = strVktPartWert[2];
                            break;
                        }
                    }
                }

                if (RückgabeWert is null)
                    RückgabeWert = "";
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("Fehler in ReturnVektor_IndexValue: " + "\r\n" + ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical);
                ClassLogger.Add("Fehler in ReturnVektor_IndexValue: " + ex.Message, true);
                RückgabeWert = "";
            }

            return RückgabeWert;
        }
    }
}
