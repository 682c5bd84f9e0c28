#!/usr/bin/env python3
# Stand-in for the SMS gateways this program sends its messages through, for this program: a small
# HTTP server on 127.0.0.1 that records each message it receives (number, text and every query or
# form field) as one JSON line in a file, and answers as a gateway that accepted it. No message
# leaves the machine.
#
# The program builds its gateway addresses with fixed host names; its app.config points .NET's HTTP
# proxy (system.net/defaultProxy) at this server, which takes the request line's full address, so
# the requests come here, whichever gateway they name.
#
# Usage: python3 smsgateway.py [--port 14380] [--log sms.log]
import argparse
import datetime
import json
import urllib.parse
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer

# The fields that carry the number and the text, by gateway: send_to/msg, to/text.
NUMBER_FIELDS = ("to", "send_to", "mobile", "number")
TEXT_FIELDS = ("text", "msg", "message")


class Gateway(BaseHTTPRequestHandler):
    log_file = "sms.log"

    def do_GET(self):
        self.record("")

    def do_POST(self):
        length = int(self.headers.get("Content-Length") or 0)
        self.record(self.rfile.read(length).decode("utf-8", "replace"))

    def record(self, body):
        url = urllib.parse.urlsplit(self.path)
        fields = dict(urllib.parse.parse_qsl(url.query, keep_blank_values=True))
        if "application/x-www-form-urlencoded" in (self.headers.get("Content-Type") or ""):
            fields.update(urllib.parse.parse_qsl(body, keep_blank_values=True))
        number = next((fields[k] for k in NUMBER_FIELDS if k in fields), "")
        text = next((fields[k] for k in TEXT_FIELDS if k in fields), "")
        if not number or not text:
            self.answer(400, "text/plain", "error | missing number or text")
            return
        entry = {
            "time": datetime.datetime.now().isoformat(timespec="seconds"),
            "host": url.netloc or self.headers.get("Host", ""),
            "path": url.path,
            "number": number,
            "text": text,
            "fields": fields,
        }
        with open(self.log_file, "a", encoding="utf-8") as log:
            log.write(json.dumps(entry, ensure_ascii=False) + "\n")
        message_id = datetime.datetime.now().strftime("%Y%m%d%H%M%S%f")
        if url.path.endswith("/text/query"):
            self.answer(200, "application/json", json.dumps({"messages": [{
                "to": number, "messageId": message_id,
                "status": {"groupId": 1, "groupName": "PENDING", "name": "PENDING_ENROUTE",
                           "description": "Message sent to next instance"}}]}))
        else:
            self.answer(200, "text/plain", "success | %s | %s" % (number, message_id))

    def answer(self, status, content_type, text):
        data = text.encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", content_type + "; charset=utf-8")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


def main():
    parser = argparse.ArgumentParser(description="SMS gateway stand-in")
    parser.add_argument("--port", type=int, default=14380)
    parser.add_argument("--log", default="sms.log", help="file that receives one JSON line per message")
    args = parser.parse_args()
    Gateway.log_file = args.log
    server = ThreadingHTTPServer(("127.0.0.1", args.port), Gateway)
    print("SMS gateway stand-in on 127.0.0.1:%d, logging to %s" % (args.port, args.log), flush=True)
    server.serve_forever()


if __name__ == "__main__":
    main()
