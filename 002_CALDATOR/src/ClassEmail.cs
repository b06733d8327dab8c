using System;
using System.IO;
using System.Net;
using System.Net.Mail;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;

namespace CALDATOR;
/// <summary>
/// Class with methods for handling email.
/// </summary>
public class ClassEmail {
	/// <summary>
	/// Method to send emails directly from the application.
	/// <para>Parameter</para>
	/// <para>"body" for the Email-Body.</para>
	/// <para>"betreff" for the Subject.</para>
	/// <para>"emailfrom" for sender email-address.</para>
	/// <para>"emailsmtp" for the ASMTP Server.</para>
	/// <para>"emailuser" for the User that send emails on server.</para>
	/// <para>"emailpw" for the Password of the User that send emails on server.</para>
	/// <para>"email_empf" for the receipients.</para>
	/// </summary>
	[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
	public object Send_Log_Mail(string vBody, string vBetreff, string emailfrom, string emailsmtp, string emailuser, string emailpw, string email_empf, bool test = false, bool Log = false) {
		string[] empf;
		string empf_parse;
		SmtpClient smtpMail;
		MailMessage msg;
		NetworkCredential user;
		string logfile;
		Attachment LogFileAttachment;

		try {
			if (email_empf.Contains(";")) {
				empf = email_empf.Split(';');
			}
			else {
				empf = new string[1];
				empf[0] = email_empf;
			}

			// Each recipient gets a separate message and send, so a failure part-way leaves
			// earlier recipients already mailed and stops the rest.
			foreach (string empf_parse_loopVariable in empf) {
				empf_parse = empf_parse_loopVariable;

				msg = new MailMessage(emailfrom, empf_parse, vBetreff + " - Domain: " + Environment.UserDomainName,
					"<font face=\"Arial\">" + vBody + "<br>" + ">> Version: " + My.MyProject.Application.Info.Version +
					"<br>" + ">> Maschine: " + Environment.MachineName + "<br><br>" + ">> Domain-Name: " + Environment.UserDomainName +
					"<br><br>" + ">> Gesendet am: " + My.MyProject.Computer.Clock.LocalTime.ToShortDateString() + " " +
					My.MyProject.Computer.Clock.LocalTime.ToLongTimeString() + "</font>");

				// Only non-test mails with Log set carry the log file attachment.
				if (test == false) {
					if (Log == true) {
						logfile = ClassLogger.logDateiname;
						// Collapses doubled backslashes to single ones before the existence check;
						// a log file that is not found is simply left out.
						if (logfile.Contains(@"\\")) logfile = logfile.Replace(@"\\", @"\");
						if (File.Exists(logfile)) {
							LogFileAttachment = new Attachment(logfile);
							msg.Attachments.Add(LogFileAttachment);
						}
					}
				}

				msg.IsBodyHtml = true;
				msg.Priority = MailPriority.High;

				smtpMail = new SmtpClient(emailsmtp);
				user = new NetworkCredential(emailuser, emailpw);

				smtpMail.UseDefaultCredentials = false;
				smtpMail.Credentials = user;
				// The port is fixed at 25 no matter which server is given.
				smtpMail.Port = 25;
				smtpMail.Send(msg);

				// Both flags can be set, giving two success boxes, and they appear once for every
				// recipient.
				if (test == true) Interaction.MsgBox("Die Test-Email wurde erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:");
				if (Log == true) Interaction.MsgBox("Die Support-Email wurde erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:");
			}
			// Returns boxed true only after every recipient has been sent to. Any exception is
			// logged and returns false without a message box.
			return true;
		}
		catch (Exception ex) {
			ClassLogger.Add("### Fehler im Mailversand: " + ex.Message, true);
			return false;
		}
	}
}
