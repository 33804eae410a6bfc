#!/usr/bin/env python3
"""Stand-in for a game server's IRC auth bot.

It connects to an IRC server under the bot's nick, answers PING, and prints each private
message that starts with !auth, with its sender, as "AUTH from <sender>: !auth <nick> <pass>".
Usage: python3 stubs/authbot.py [--nick AuthBot] [--server 127.0.0.1] [--port 6667]
"""
import socket
import sys


def option(name, default):
    args = sys.argv[1:]
    return args[args.index(name) + 1] if name in args else default


def main():
    nick = option("--nick", "AuthBot")
    irc = socket.create_connection((option("--server", "127.0.0.1"), int(option("--port", "6667"))))
    irc.sendall(("USER %s 0 * :%s\r\nNICK %s\r\n" % (nick, nick, nick)).encode())
    print("bot stand-in connected as %s" % nick, flush=True)
    buffer = b""
    while True:
        data = irc.recv(4096)
        if not data:
            break
        buffer += data
        while b"\r\n" in buffer:
            line, buffer = buffer.split(b"\r\n", 1)
            text = line.decode("utf-8", "replace")
            if text.startswith("PING "):
                irc.sendall(("PONG " + text[5:] + "\r\n").encode())
            parts = text.split(" ", 3)
            if len(parts) == 4 and parts[1] == "PRIVMSG" and parts[2] == nick and parts[3].startswith(":!auth"):
                print("AUTH from %s: %s" % (parts[0][1:].split("!")[0], parts[3][1:]), flush=True)


if __name__ == "__main__":
    main()
