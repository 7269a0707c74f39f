#!/usr/bin/python3
# Stand-in for the FTP data server (setting ServeurFtpC) and for the FTP side of
# files.example (version check and help file), for local runs and tests only.
# It hands on to Debian's python3-pyftpdlib and adds what the program needs:
# any user name and password, NLST with a wildcard pattern or an exact name
# (bare names, one per CRLF-ended line, an empty listing where nothing matches),
# and file times taken from the file names (git keeps no times).
#
# Start:  /usr/bin/python3 stubs/ftpserver.py [PORT] [--root DIR] [-v]
#         (PORT defaults to 2121; DIR defaults to stubs/ftp beside this file)
# Stop:   send SIGTERM or SIGINT to the process (kill PID).
# Use Debian's /usr/bin/python3: pyftpdlib is installed for that interpreter.

import argparse
import datetime
import fnmatch
import logging
import os
import re
import signal
import sys
import time
import zlib

from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

HERE = os.path.dirname(os.path.abspath(__file__))
DEFAULT_ROOT = os.path.join(HERE, "ftp")

# Name_yyyyMMdd_HHmm.txt and Name_yyyyMMdd.txt
RE_DATE_TIME = re.compile(r"_(\d{8})_(\d{4})\.txt$", re.IGNORECASE)
RE_DATE = re.compile(r"_(\d{8})\.txt$", re.IGNORECASE)


class AnyUserAuthorizer(DummyAuthorizer):
    """Accepts any user name and password; everyone gets the same read-only root."""

    def __init__(self, root):
        DummyAuthorizer.__init__(self)
        self.root = root

    def validate_authentication(self, username, password, handler):
        if not self.has_user(username):
            self.add_user(username, "", self.root, perm="elr")

    def has_user(self, username):
        return username in self.user_table


class StandInHandler(FTPHandler):
    """pyftpdlib's handler, with NLST that also takes a wildcard pattern."""

    banner = "FTP stand-in ready."
    # MDTM answers in UTC (pyftpdlib's default, RFC 3659): Mono's
    # FtpWebResponse.LastModified turns it back into local time, so the
    # program sees the local time carried by the name (same TZ on both sides).
    use_gmt_times = True

    def ftp_OPTS(self, line):
        # Mono sends "OPTS utf8 on" after logging in; names are UTF-8 anyway.
        if line.strip().upper() == "UTF8 ON":
            self.respond("200 Always in UTF8 mode.")
            return
        return FTPHandler.ftp_OPTS(self, line)

    def ftp_MDTM(self, path):
        NAME_TIMES.stamp(path)   # a file added while running
        return FTPHandler.ftp_MDTM(self, path)

    def ftp_NLST(self, path):
        # path is already the real file-system path (pyftpdlib maps it).
        if self.fs.isdir(path):
            folder, pattern = path, None
        else:
            folder, pattern = os.path.split(path)
        names = []
        if self.fs.isdir(folder):
            NAME_TIMES.stamp_folder(folder)   # files added while running
            try:
                names = self.run_as_current_user(self.fs.listdir, folder)
            except OSError:
                names = []
            if pattern is not None:
                names = [n for n in names if fnmatch.fnmatchcase(n, pattern)]
        # Hidden names (such as .gitkeep) are left out, as common servers do.
        names = sorted(n for n in names if not n.startswith("."))
        # Every name ends with CRLF, the last one too; nothing matching gives
        # an empty listing with a success reply (226), not an error.
        data = "".join(n + "\r\n" for n in names)
        self.push_dtp_data(data.encode("utf8", self.unicode_errors), cmd="NLST")
        return path


class NameTimes:
    """Sets each file's mtime from its name (local time), once per file.

    Name_yyyyMMdd_HHmm.txt gets that date at HH:mm plus a few seconds derived
    from the name (moved on where another file already has that second, so
    that each file has its own time: the program keys lists by these times);
    Name_yyyyMMdd.txt gets that date at 12:00:00. Other files are left alone.
    """

    def __init__(self):
        self.taken = set()
        self.done = {}

    def name_time(self, name):
        m = RE_DATE_TIME.search(name)
        if m:
            try:
                base = datetime.datetime.strptime(m.group(1) + m.group(2), "%Y%m%d%H%M")
            except ValueError:
                return None
            sec = zlib.crc32(name.encode("utf8")) % 60
            for _ in range(60):
                if (base, sec) not in self.taken:
                    break
                sec = (sec + 1) % 60
            self.taken.add((base, sec))
            return time.mktime((base + datetime.timedelta(seconds=sec)).timetuple())
        m = RE_DATE.search(name)
        if m:
            try:
                base = datetime.datetime.strptime(m.group(1), "%Y%m%d")
            except ValueError:
                return None
            return time.mktime(base.replace(hour=12).timetuple())
        return None

    def stamp(self, path):
        """Stamps one file (if its name carries a date); True if stamped now.
        A file rewritten while the server runs gets its time back."""
        if not os.path.isfile(path):
            return False
        if path in self.done:
            t = self.done[path]
            if t is None or os.path.getmtime(path) == t:
                return False
        else:
            t = self.name_time(os.path.basename(path))
            self.done[path] = t
            if t is None:
                return False
        try:
            os.utime(path, (t, t))
        except OSError:
            return False
        return True

    def stamp_folder(self, folder):
        n = 0
        try:
            names = sorted(os.listdir(folder))
        except OSError:
            return 0
        for name in names:
            n += self.stamp(os.path.join(folder, name))
        return n

    def stamp_tree(self, root):
        n = 0
        for folder, dirs, files in os.walk(root):
            dirs.sort()
            n += self.stamp_folder(folder)
        return n


NAME_TIMES = NameTimes()


def main():
    ap = argparse.ArgumentParser(description="FTP stand-in (local runs and tests only)")
    ap.add_argument("port", nargs="?", type=int, default=2121)
    ap.add_argument("--root", default=DEFAULT_ROOT, help="folder served as / (default: stubs/ftp)")
    ap.add_argument("-v", "--verbose", action="store_true", help="log every command to stderr")
    args = ap.parse_args()

    root = os.path.abspath(args.root)
    logging.basicConfig(stream=sys.stderr,
                        level=logging.DEBUG if args.verbose else logging.WARNING,
                        format="[ftp-stand-in %(asctime)s] %(message)s")

    n = NAME_TIMES.stamp_tree(root)

    handler = StandInHandler
    handler.authorizer = AnyUserAuthorizer(root)
    server = FTPServer(("127.0.0.1", args.port), handler)

    def stop(signum, frame):
        raise KeyboardInterrupt
    signal.signal(signal.SIGTERM, stop)

    print("FTP stand-in on 127.0.0.1:%d, root %s (%d file times set)"
          % (server.address[1], root, n), flush=True)
    try:
        server.serve_forever(handle_exit=False)
    except KeyboardInterrupt:
        pass
    finally:
        server.close_all()


if __name__ == "__main__":
    main()
