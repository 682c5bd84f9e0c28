#!/usr/bin/env python3
# Stand-in for the mail server the program sends its report mails through (SqlHelper.mailreport),
# for this program: a small SMTP server on 127.0.0.1 that takes each message and records it (sender,
# recipients, subject, attachment names and the whole message) as one JSON line in a file. No mail
# leaves the machine. The program finds it through the smtpserver and smtpport app settings.
#
# Usage: python3 smtpserver.py [--port 2525] [--log mail.log]
import argparse
import datetime
import email
import email.policy
import json
import socketserver


class Session(socketserver.StreamRequestHandler):
    log_file = "mail.log"

    def reply(self, line):
        self.wfile.write((line + "\r\n").encode("ascii"))

    def handle(self):
        sender, recipients = "", []
        self.reply("220 localhost SMTP stand-in")
        while True:
            line = self.rfile.readline()
            if not line:
                return
            command = line.decode("utf-8", "replace").rstrip("\r\n")
            verb = command[:4].upper()
            if verb in ("HELO", "EHLO"):
                self.reply("250 localhost")
            elif verb == "MAIL":
                sender, recipients = command.split(":", 1)[1].strip().strip("<>"), []
                self.reply("250 OK")
            elif verb == "RCPT":
                recipients.append(command.split(":", 1)[1].strip().strip("<>"))
                self.reply("250 OK")
            elif verb == "DATA":
                if not recipients:
                    self.reply("503 RCPT first")
                    continue
                self.reply("354 End data with <CR><LF>.<CR><LF>")
                self.record(sender, recipients, self.read_data())
                self.reply("250 OK")
            elif verb == "RSET":
                sender, recipients = "", []
                self.reply("250 OK")
            elif verb == "NOOP":
                self.reply("250 OK")
            elif verb == "QUIT":
                self.reply("221 Bye")
                return
            else:
                self.reply("502 Command not implemented")

    def read_data(self):
        lines = []
        while True:
            line = self.rfile.readline()
            if not line or line.rstrip(b"\r\n") == b".":
                break
            # A leading dot was doubled by the sender (dot-stuffing).
            lines.append(line[1:] if line.startswith(b"..") else line)
        return b"".join(lines)

    def record(self, sender, recipients, data):
        message = email.message_from_bytes(data, policy=email.policy.default)
        entry = {
            "time": datetime.datetime.now().isoformat(timespec="seconds"),
            "from": sender,
            "to": recipients,
            "subject": str(message.get("Subject", "")),
            "attachments": [part.get_filename() for part in message.iter_attachments()],
            "message": data.decode("utf-8", "replace"),
        }
        with open(self.log_file, "a", encoding="utf-8") as log:
            log.write(json.dumps(entry, ensure_ascii=False) + "\n")


class Server(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


def main():
    parser = argparse.ArgumentParser(description=__doc__)
    parser.add_argument("--port", type=int, default=2525)
    parser.add_argument("--log", default="mail.log")
    args = parser.parse_args()
    Session.log_file = args.log
    with Server(("127.0.0.1", args.port), Session) as server:
        server.serve_forever()


if __name__ == "__main__":
    main()
