/*
 * Writes text lines to a per-day log file, opening a UTF-8 StreamWriter for each entry and closing
 * it after a successful write, so no handle is kept between calls. Init has to run first: it sets
 * folder, prefix and file name in static fields. Until then DateiSpeicherort is null, OpenFile
 * fails and Add only shows the error message. When opening or writing fails, the entry is dropped
 * and the user is told once per process run.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.IO;
using System.Runtime.CompilerServices;
using System.Text;

namespace CALDATOR
{
    /// <summary>
    /// All members and state are static and shared by the whole process.
    /// </summary>
    public class ClassLogger
    {
        /// <summary>
        /// Determines the logfile name for the current day; a new numbered file is used when the existing one exceeds 5 MB
        /// </summary>
        public static void Init(string speicherort, string prefix = "", bool appendFile = true)
        {
            SetSpeicherort(speicherort);
            if (!string.IsNullOrEmpty(prefix))
                SetPrefix(prefix);

            // The base name joins folder, prefix and the day as yyyy_MM_dd. If that file exceeds
            // 5,000,000 bytes, the names with (1), (2) and so on are tried in turn, and the first
            // one that is missing or still small enough is used.
            string dateiname = DateiSpeicherort + "\\" + DateiPrefix + DateTime.Now.ToString("yyyy_MM_dd") + ".txt";
            int zaehler = 1;
            while (File.Exists(dateiname))
            {
                FileInfo info = new FileInfo(dateiname);
                if (info.Length > 5000000L)
                {
                    dateiname = Path.GetDirectoryName(dateiname) + "\\" + DateiPrefix + DateTime.Now.ToString("yyyy_MM_dd") + "(" + zaehler.ToString() + ").txt";
                    // checked makes a counter overflow throw instead of wrapping around.
                    zaehler = checked(zaehler + 1);
                }
                else
                    break;
            }
            logDateiname = dateiname;
            // With appendFile false, the chosen file is truncated to empty.
            if (!appendFile)
                My.MyProject.Computer.FileSystem.WriteAllText(logDateiname, string.Empty, false);
        }

        public static void SetSpeicherort(string speicherort)
        {
            // Directory.CreateDirectory also creates any missing parent folders; a caller-supplied
            // location is used as given, without being created or checked.
            DirectoryInfo standardOrdner = new DirectoryInfo(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Nordwind Systems\\Process Manager\\Log"));
            if (string.IsNullOrEmpty(speicherort))
            {
                if (!standardOrdner.Exists)
                    Directory.CreateDirectory(standardOrdner.ToString());
                DateiSpeicherort = standardOrdner.ToString();
            }
            else
                DateiSpeicherort = speicherort;
        }

        public static void SetPrefix(string prefix)
        {
            DateiPrefix = prefix;
        }

        /// <summary>
        /// Write a general information to the logfile, which is automatically opend and closed afterwards
        /// </summary>
        /// <param name="information"></param>
        public static void Add(string information, bool ACHTUNG = true)
        {
            // Each call opens the file, writes one line and closes it. With ACHTUNG true, which is
            // the default, the line gets the #ACHTUNG# marker and a timestamp.
            if (Conversions.ToBoolean(OpenFile()))
            {
                try
                {
                    if (ACHTUNG)
                        StreamWriter.WriteLine("#ACHTUNG# (" + Conversions.ToString(DateTime.Now) + "): " + information);
                    else
                        StreamWriter.WriteLine(information);
                    CloseFile();
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Exception exception = ex;
                    ShowErrorMessage();
                    ProjectData.ClearProjectError();
                }
            }
            else
                ShowErrorMessage();
        }

        /// <summary>
        /// Write a exception to the logfile, which is automatically opend and closed afterwards
        /// </summary>
        /// <param name="ex"></param>
        public static void Add(Exception ex)
        {
            if (Conversions.ToBoolean(OpenFile()))
            {
                try
                {
                    // Two lines per exception: a timestamped header, then message and source; no
                    // stack trace is written.
                    StreamWriter.WriteLine("##### Exception (" + Conversions.ToString(DateTime.Now) + ")");
                    StreamWriter.WriteLine("##### Fehler: " + ex.Message + " Source [" + ex.Source + "]");
                    CloseFile();
                }
                catch (Exception ex2)
                {
                    ProjectData.SetProjectError(ex2);
                    Exception exception = ex2;
                    ShowErrorMessage();
                    ProjectData.ClearProjectError();
                }
            }
            else
                ShowErrorMessage();
        }


        // Methods
        //Öffnet das Logfile. (kommt hoffentlich ohne Fehler weg)
        private static object OpenFile()
        {
            object result;
            string path;
            try
            {
                // Only guards that Init set a location; because CompareString treats null as
                // empty, an empty location also skips opening.
                if (Operators.CompareString(ClassLogger.DateiSpeicherort, (string)null, false) != 0)
                {
                    path = logDateiname;
                    // Appending an empty string creates the file if it is missing without changing
                    // its content; lacking write access or a missing folder throws here and the
                    // method returns false.
                    My.MyProject.Computer.FileSystem.WriteAllText(path, string.Empty, true);
                    StreamWriter = new StreamWriter(path, true, Encoding.UTF8);
                }
                if (StreamWriter != null)
                    result = true;
                else
                    result = false;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                result = false;
                ProjectData.ClearProjectError();
            }
            return result;
        }

        //Öffnet das Logfile. (kommt hoffentlich ohne Fehler weg)
        private static object OpenFile(string DateiSpeicherort, string DateiPrefix)
        {
            object result;
            string path;
            try
            {
                // Proceeds only when the given location is non-empty and a trial open and close
                // through CheckIsLogWritable succeeds; that trial uses the static logDateiname,
                // and the file itself is always logDateiname.
                if (Conversions.ToBoolean(Operators.AndObject(Operators.CompareString(DateiSpeicherort, (string)null, false) != 0, CheckIsLogWritable())))
                {
                    path = logDateiname;
                    My.MyProject.Computer.FileSystem.WriteAllText(path, string.Empty, true);
                    StreamWriter = new StreamWriter(path, true, Encoding.UTF8);
                }
                if (StreamWriter != null)
                    result = true;
                else
                    result = false;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                result = false;
                ProjectData.ClearProjectError();
            }
            return result;
        }

        /// <summary>
        /// Clearing the field keeps the non-null test in OpenFile tied to the current open.
        /// </summary>
        private static void CloseFile()
        {
            if (StreamWriter != null)
            {
                StreamWriter.Close();
                StreamWriter = null;
            }
        }

        /// <summary>
        /// Checks if user has writing access to the logfile. If not th Errormessage will be displayed to the user (only once)
        /// </summary>
        /// <returns></returns>
        public static object CheckIsLogWritable()
        {
            object result;
            if (Conversions.ToBoolean(OpenFile()))
            {
                try
                {
                    CloseFile();
                    result = true;
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Exception exception = ex;
                    ShowErrorMessage();
                    result = false;
                    ProjectData.ClearProjectError();
                }
            }
            else
            {
                ShowErrorMessage();
                result = false;
            }
            return result;
        }


        /// <summary>
        /// Checks if user has writing access to the logfile. If not th Errormessage will be displayed to the user (only once)
        /// </summary>
        /// <returns></returns>
        public static object CheckIsLogWritable(string vDateiSpeicherort, string vDateiPrefix)
        {
            object result;
            if (Conversions.ToBoolean(OpenFile(vDateiSpeicherort, vDateiPrefix)))
            {
                try
                {
                    CloseFile();
                    result = true;
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Exception exception = ex;
                    ShowErrorMessage();
                    result = false;
                    ProjectData.ClearProjectError();
                }
            }
            else
            {
                ShowErrorMessage();
                result = false;
            }
            return result;
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private static void ShowErrorMessage()
        {
            // The flag is static, so the message appears at most once per process and later
            // failures stay silent.
            if (!HasInformedAboutError)
            {
                Interaction.MsgBox("Beim Öffnen der Logdatei ist ein Fehler aufgetreten. Bitte stellen Sie sicher das Sie sowohl über entsprechende Schreibrechte im Verzeichnis, als auch über ausreichend Speicherplatz zum Speichern der Logdatei verfügen.\r\n\r\nEs wird keine Logdatei angelegt oder beschrieben.\r\n\r\nIm folgenden werden Sie über Fehler, den Log betreffend nicht weiter informiert, um den Ablauf von " + My.MyProject.Application.Info.ProductName + " nicht zu stören.", MsgBoxStyle.Information, "Fehler beim Öffnen der Logdatei");
                HasInformedAboutError = true;
            }
        }


        // Fields
        public static string DateiSpeicherort;
        /// <summary>
        /// When no prefix is set, file names consist of the date alone.
        /// </summary>
        public static string DateiPrefix = "";
        /// <summary>
        /// Empty until Init chooses a file.
        /// </summary>
        public static string logDateiname = "";
        /// <summary>
        /// The single shared writer, non-null from a successful OpenFile until CloseFile.
        /// </summary>
        private static StreamWriter StreamWriter;
        private static bool HasInformedAboutError;
    }
}
