#!/usr/bin/env python3
"""Stand-in for the wizard's licence key database (SQL Server), which can't be had here.

It listens on 127.0.0.1 and speaks enough TDS for Mono's SqlClient to log in and run the
wizard's queries. It holds no keys: every query is answered with no rows, so every key is
refused and none is ever enabled.

    python3 licence_server.py [port]      (default port 14330)
"""
import socket
import socketserver
import struct
import sys

PRELOGIN, LOGIN7, SQL_BATCH, RPC, REPLY = 0x12, 0x10, 0x01, 0x03, 0x04


def packet(payload):
    """One reply packet, marked as the end of the message."""
    return struct.pack(">BBHHBB", REPLY, 0x01, len(payload) + 8, 0, 1, 0) + payload


def ucs2(text):
    return text.encode("utf-16-le")


class Session(socketserver.BaseRequestHandler):
    version = 0x71000001

    def read_message(self):
        """The type and payload of the client's next message, joined from its packets."""
        kind, payload = None, b""
        while True:
            header = self.recv_exact(8)
            if header is None:
                return None, None
            kind, status, length = struct.unpack(">BBH", header[:4])
            payload += self.recv_exact(length - 8) or b""
            if status & 0x01:
                return kind, payload

    def recv_exact(self, count):
        data = b""
        while len(data) < count:
            chunk = self.request.recv(count - len(data))
            if not chunk:
                return None
            data += chunk
        return data

    def done(self):
        count = 8 if self.version >= 0x72090002 else 4
        return struct.pack("<BHH", 0xFD, 0, 0) + bytes(count)

    def login_ack(self):
        name = "Licence stand-in"
        body = bytes([1]) + struct.pack(">I", self.version)
        body += bytes([len(name)]) + ucs2(name) + bytes([1, 0, 0, 0])
        database = ucs2("RegKeyTest")
        env = bytes([1, len("RegKeyTest")]) + database + bytes([0])
        # The server's collation (Latin1_General, case-insensitive), which parameters are sent in.
        collation = bytes([7, 5]) + struct.pack("<IB", 0x00D00409, 0x34) + bytes([0])
        return (struct.pack("<BH", 0xE3, len(env)) + env
                + struct.pack("<BH", 0xE3, len(collation)) + collation
                + struct.pack("<BH", 0xAD, len(body)) + body + self.done())

    def prelogin_reply(self):
        options = [(0x00, bytes([9, 0, 0, 0, 0, 0])), (0x01, bytes([2])), (0x02, bytes([0])),
                   (0x03, bytes(4))]
        offset = len(options) * 5 + 1
        head, data = b"", b""
        for token, value in options:
            head += struct.pack(">BHH", token, offset + len(data), len(value))
            data += value
        return head + b"\xff" + data

    def handle(self):
        while True:
            kind, payload = self.read_message()
            if kind is None:
                return
            if kind == PRELOGIN:
                self.request.sendall(packet(self.prelogin_reply()))
            elif kind == LOGIN7:
                self.version = struct.unpack("<I", payload[4:8])[0]
                self.request.sendall(packet(self.login_ack()))
            elif kind in (SQL_BATCH, RPC):
                self.request.sendall(packet(self.done()))


class Server(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 14330
    with Server(("127.0.0.1", port), Session) as server:
        server.serve_forever()
