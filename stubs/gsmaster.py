#!/usr/bin/env python3
"""Stand-in for a GameSpy master server, for the launcher's server list (GSA).

It listens on 127.0.0.1 (port 28900 unless --port says otherwise), greets each client with
\\basic\\\\secure\\ and a fresh 6-letter challenge, reads the client's request up to the
\\list\\ query's closing \\final\\, and answers with one 6-byte record for each server in the
list file (4 bytes IPv4 address, 2 bytes port, high byte first), then \\final\\.

The list file holds one address:port a line and is read anew for every client.
Usage: python3 stubs/gsmaster.py LISTFILE [--port N]
"""
import random
import socket
import string
import struct
import sys


def records(list_file):
    data = b""
    with open(list_file) as f:
        for line in f:
            line = line.strip()
            if line:
                address, port = line.rsplit(":", 1)
                data += socket.inet_aton(address) + struct.pack(">H", int(port))
    return data


def serve(list_file, port):
    listener = socket.socket(socket.AF_INET, socket.SOCK_STREAM)
    listener.setsockopt(socket.SOL_SOCKET, socket.SO_REUSEADDR, 1)
    listener.bind(("127.0.0.1", port))
    listener.listen(5)
    print("master stand-in listening on 127.0.0.1:%d" % listener.getsockname()[1], flush=True)
    while True:
        client, _ = listener.accept()
        with client:
            challenge = "".join(random.choice(string.ascii_uppercase) for _ in range(6))
            client.sendall(("\\basic\\\\secure\\" + challenge).encode("ascii"))
            request = b""
            while not (b"\\list\\" in request and request.endswith(b"\\final\\")):
                chunk = client.recv(1024)
                if not chunk:
                    break
                request += chunk
            print("request: %s" % request.decode("ascii", "replace"), flush=True)
            client.sendall(records(list_file) + b"\\final\\")


if __name__ == "__main__":
    args = sys.argv[1:]
    port = 28900
    if "--port" in args:
        i = args.index("--port")
        port = int(args[i + 1])
        del args[i:i + 2]
    serve(args[0], port)
