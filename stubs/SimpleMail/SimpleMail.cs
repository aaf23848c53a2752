// Stand-in for the SimpleMail library (SMTPClient, SMTPMailMessage): hands on to System.Net.Mail.
using System;
using System.IO;
using System.Net.Mail;

namespace SimpleMail
{
    public class SMTPMailMessage
    {
        public string To { get; set; } = "";
        public string From { get; set; } = "error-report@localhost";
        public string Subject { get; set; } = "";
        public string Body { get; set; } = "";
        public string AttachmentPath { get; set; } = "";
    }

    /// <summary>The program names no mail server: host and port come from the environment variables
    /// OSC_SMTP_HOST/OSC_SMTP_PORT, default 127.0.0.1:2525.</summary>
    public class SMTPClient
    {
        readonly string Host = Environment.GetEnvironmentVariable("OSC_SMTP_HOST") ?? "127.0.0.1";
        readonly int Port = int.Parse(Environment.GetEnvironmentVariable("OSC_SMTP_PORT") ?? "2525");

        public void SendMail(SMTPMailMessage message)
        {
            using (var mail = new MailMessage(message.From, message.To, message.Subject, message.Body))
            using (var smtp = new SmtpClient(Host, Port))
            {
                string path = message.AttachmentPath;
                if (!string.IsNullOrEmpty(path))
                    mail.Attachments.Add(new Attachment(File.Exists(path) ? path : path.Replace('\\', Path.DirectorySeparatorChar)));
                smtp.Send(mail);
            }
        }
    }
}
