// Stand-in for the mail server the mail jobs send through (SmtpClient with EnableSsl, that is SMTP with
// STARTTLS): a plain SMTP listener on this machine that delivers nothing onwards. It takes STARTTLS with
// the service certificate (CN=FendarenCA in LocalMachine\My, made and trusted by .ci/fendarenca) and asks
// for no login. Each message it receives is kept: written to its folder as <date>-<time>-<n>.eml, told
// on the console (sender, recipients, subject), and kept in Messages, read with MimeKit, for an
// in-process caller.
// Run: MailServer.exe [port] [folder]   (port 2526 and folder "mail" unless told others)
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading;
using MimeKit;

namespace MailServer
{
    public class Server
    {
        private static readonly Encoding Latin1 = Encoding.GetEncoding(28591);
        private readonly TcpListener _listener;
        private readonly string _folder;
        private readonly X509Certificate2 _certificate;
        private readonly List<Mail> _messages = new List<Mail>();

        // One message as received: the envelope's sender and recipients, and the message itself.
        public class Mail
        {
            public string From;
            public string[] To;
            public MimeMessage Message;
        }

        public Server(int port, string folder)
        {
            // Binding the loopback address lets only this machine connect, unlike a real mail
            // server open to the network.
            _listener = new TcpListener(IPAddress.Loopback, port);
            _folder = folder;
            var store = new X509Store(StoreName.My, StoreLocation.LocalMachine);
            store.Open(OpenFlags.ReadOnly);
            _certificate = store.Certificates.Find(X509FindType.FindBySubjectName, "FendarenCA", false)[0];
            store.Close();
        }

        public int Port { get { return ((IPEndPoint)_listener.LocalEndpoint).Port; } }

        // The messages received so far, oldest first.
        public Mail[] Messages
        {
            get { lock (_messages) return _messages.ToArray(); }
        }

        public static void Main(string[] args)
        {
            var server = new Server(args.Length > 0 ? int.Parse(args[0], CultureInfo.InvariantCulture) : 2526, args.Length > 1 ? args[1] : "mail");
            server.Start();
            Console.WriteLine("Mail server stand-in listening on localhost:" + server.Port + ", keeping the messages in " + Path.GetFullPath(server._folder));
            Thread.Sleep(Timeout.Infinite);
        }

        public void Start()
        {
            Directory.CreateDirectory(_folder);
            _listener.Start();
            new Thread(() =>
            {
                try
                {
                    while (true)
                    {
                        TcpClient client = _listener.AcceptTcpClient();
                        new Thread(() => Serve(client)) { IsBackground = true }.Start();
                    }
                }
                catch (SocketException) { }
                catch (ObjectDisposedException) { }
            }) { IsBackground = true }.Start();
        }

        public void Stop()
        {
            _listener.Stop();
        }

        // One session: greeting, then a command a line until QUIT. STARTTLS turns the stream into TLS and
        // the session starts again (RFC 3207); DATA reads the message up to the line ".", undoing the
        // dot-stuffing, and keeps it.
        private void Serve(TcpClient client)
        {
            using (client)
            {
                try
                {
                    Stream stream = client.GetStream();
                    var reader = new StreamReader(stream, Latin1);
                    Reply(stream, "220 localhost mail server stand-in");
                    bool tls = false;
                    string from = null;
                    var to = new List<string>();
                    string line;
                    while ((line = reader.ReadLine()) != null)
                    {
                        string verb = line.Split(' ')[0].ToUpperInvariant();
                        if (verb == "EHLO")
                        {
                            // Neither EHLO reply offers AUTH, SIZE or any extension besides
                            // STARTTLS. A client can therefore neither log in nor learn a size
                            // limit, and none is enforced while reading DATA.
                            Reply(stream, tls ? "250 localhost" : "250-localhost\r\n250 STARTTLS");
                        }
                        else if (verb == "HELO")
                        {
                            Reply(stream, "250 localhost");
                        }
                        else if (verb == "STARTTLS" && !tls)
                        {
                            Reply(stream, "220 Ready to start TLS");
                            var ssl = new SslStream(stream);
                            ssl.AuthenticateAsServer(_certificate);
                            stream = ssl;
                            reader = new StreamReader(stream, Latin1);
                            tls = true;
                            from = null;
                            to.Clear();
                        }
                        else if (verb == "MAIL" && line.ToUpperInvariant().StartsWith("MAIL FROM:"))
                        {
                            from = Address(line);
                            to.Clear();
                            Reply(stream, "250 OK");
                        }
                        else if (verb == "RCPT" && line.ToUpperInvariant().StartsWith("RCPT TO:"))
                        {
                            if (from == null)
                            {
                                Reply(stream, "503 No sender");
                                continue;
                            }
                            to.Add(Address(line));
                            Reply(stream, "250 OK");
                        }
                        else if (verb == "DATA")
                        {
                            if (to.Count == 0)
                            {
                                Reply(stream, "503 No recipient");
                                continue;
                            }
                            Reply(stream, "354 End data with <CR><LF>.<CR><LF>");
                            var data = new StringBuilder();
                            while ((line = reader.ReadLine()) != null && line != ".")
                            {
                                data.Append(line.StartsWith(".") ? line.Substring(1) : line).Append("\r\n");
                            }
                            Keep(from, to.ToArray(), Latin1.GetBytes(data.ToString()));
                            from = null;
                            to.Clear();
                            Reply(stream, "250 OK");
                        }
                        else if (verb == "RSET")
                        {
                            from = null;
                            to.Clear();
                            Reply(stream, "250 OK");
                        }
                        else if (verb == "QUIT")
                        {
                            Reply(stream, "221 Bye");
                            return;
                        }
                        else
                        {
                            // NOOP and VRFY fall here and get 502, although RFC 5321 lists both
                            // among the commands every SMTP server must implement. A client
                            // sending NOOP to keep the session alive therefore gets an error.
                            Reply(stream, "502 Command not implemented");
                        }
                    }
                }
                catch (IOException) { }
                catch (SocketException) { }
                catch (System.Security.Authentication.AuthenticationException e)
                {
                    Console.WriteLine("STARTTLS failed: " + e.Message);
                }
            }
        }

        private void Keep(string from, string[] to, byte[] data)
        {
            var mail = new Mail { From = from, To = to, Message = MimeMessage.Load(new MemoryStream(data)) };
            lock (_messages)
            {
                _messages.Add(mail);
                File.WriteAllBytes(Path.Combine(_folder, DateTime.Now.ToString("yyyyMMdd-HHmmss-", CultureInfo.InvariantCulture) + _messages.Count.ToString(CultureInfo.InvariantCulture) + ".eml"), data);
            }
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") + " From " + from + " to " + string.Join(", ", to) + ": " + mail.Message.Subject);
        }

        // The address between the angle brackets of MAIL FROM:<...> or RCPT TO:<...>.
        private static string Address(string line)
        {
            int start = line.IndexOf('<');
            int end = line.IndexOf('>', start + 1);
            return start < 0 || end < 0 ? line.Substring(line.IndexOf(':') + 1).Trim() : line.Substring(start + 1, end - start - 1);
        }

        private static void Reply(Stream stream, string text)
        {
            byte[] bytes = Latin1.GetBytes(text + "\r\n");
            stream.Write(bytes, 0, bytes.Length);
            stream.Flush();
        }
    }
}
