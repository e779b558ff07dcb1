#!/usr/bin/env python3
"""Stand-in for SQL Server, for this project's tests and example only: it is not SQL Server.

It speaks as much of TDS 7.4 as System.Data.SqlClient needs for the NursesDB TableAdapters
(PRELOGIN without TLS, LOGIN7, SQL batches and RPC sp_executesql) and runs the SQL text it is
sent on SQLite. The database file is attached as the schema dbo, so [dbo].[Table] and dbo.Table
name the same tables as Table; a new file gets WindowsApplication1/NursesDB.sql.

Usage: python3 stubs/sqlserver_standin.py PORT DATABASE_FILE
It listens on 127.0.0.1:PORT and prints one line once it does.
"""
import datetime
import os
import re
import socketserver
import sqlite3
import struct
import sys
import threading

SCHEMA = os.path.join(os.path.dirname(os.path.abspath(__file__)), "..", "WindowsApplication1", "NursesDB.sql")
COLLATION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # SQL_Latin1_General_CP1_CI_AS
CODEPAGE = "cp1252"
PACKET_SIZE = 4096
DAY_ZERO = datetime.datetime(1900, 1, 1)
COMMANDS = {"SELECT": 0xC1, "INSERT": 0xC3, "DELETE": 0xC4, "UPDATE": 0xC5}
DONE_MORE, DONE_ERROR, DONE_COUNT, DONE_ATTN = 0x01, 0x02, 0x10, 0x20
INTN, BITN, FLTN, DATETIMN = 0x26, 0x68, 0x6D, 0x6F
VARCHAR, CHAR, NVARCHAR, NCHAR = 0xA7, 0xAF, 0xE7, 0xEF
TYPE_CODES = {"varchar": VARCHAR, "char": CHAR, "nvarchar": NVARCHAR, "nchar": NCHAR}
INT_SIZES = {"tinyint": 1, "smallint": 2, "int": 4, "bigint": 8}


class SqlError(Exception):
    def __init__(self, number, klass, message):
        super().__init__(message)
        self.number, self.klass, self.message = number, klass, message


def b_varchar(text):
    return bytes([len(text)]) + text.encode("utf-16-le")


def us_varchar(text):
    return struct.pack("<H", len(text)) + text.encode("utf-16-le")


def token(code, body):
    return bytes([code]) + struct.pack("<H", len(body)) + body


def done(code, status, command=0, count=0):
    return struct.pack("<BHHQ", code, status, command, count)


def datetime_text(days, ticks):
    """SQL Server datetime (days since 1900, 1/300 s ticks) as the text the database stores."""
    moment = DAY_ZERO + datetime.timedelta(days=days, milliseconds=(ticks * 10 + 1) // 3)
    return moment.strftime("%Y-%m-%d %H:%M:%S.%f")[:-3]


def datetime_bytes(text):
    moment = datetime.datetime.fromisoformat(str(text))
    since = moment - DAY_ZERO
    milliseconds = since.seconds * 1000 + since.microseconds // 1000
    return struct.pack("<iI", since.days, (milliseconds * 3 + 5) // 10)


def read_plp(buf, pos):
    total = struct.unpack_from("<Q", buf, pos)[0]
    pos += 8
    if total == 0xFFFFFFFFFFFFFFFF:
        return None, pos
    data = b""
    while True:
        size = struct.unpack_from("<I", buf, pos)[0]
        pos += 4
        if size == 0:
            return data, pos
        data += buf[pos:pos + size]
        pos += size


def read_value(buf, pos):
    """One TYPE_INFO and its value, as SqlClient sends an RPC parameter."""
    kind = buf[pos]
    pos += 1
    if kind in (INTN, BITN, FLTN, DATETIMN):
        size = buf[pos + 1]
        data = buf[pos + 2:pos + 2 + size]
        pos += 2 + size
        if size == 0:
            return None, pos
        if kind == INTN:
            return int.from_bytes(data, "little", signed=size > 1), pos
        if kind == BITN:
            return data[0], pos
        if kind == FLTN:
            return struct.unpack("<d" if size == 8 else "<f", data)[0], pos
        if size == 4:  # smalldatetime: days and minutes
            days, minutes = struct.unpack("<HH", data)
            return datetime_text(days, minutes * 18000), pos
        return datetime_text(*struct.unpack("<iI", data)), pos
    if kind in (VARCHAR, CHAR, NVARCHAR, NCHAR):
        maximum = struct.unpack_from("<H", buf, pos)[0]
        pos += 7  # maximum length and collation
        if maximum == 0xFFFF:
            data, pos = read_plp(buf, pos)
        else:
            size = struct.unpack_from("<H", buf, pos)[0]
            data = None if size == 0xFFFF else buf[pos + 2:pos + 2 + size]
            pos += 2 + (0 if data is None else size)
        if data is None:
            return None, pos
        text = data.decode("utf-16-le" if kind in (NVARCHAR, NCHAR) else CODEPAGE)
        # SQL Server compares char values without their trailing blanks; the database keeps them without.
        return (text.rstrip(" ") if kind in (CHAR, NCHAR) else text), pos
    raise SqlError(8016, 16, "The stand-in does not take parameters of TDS type 0x%02X." % kind)


def skip_all_headers(buf):
    return struct.unpack_from("<I", buf, 0)[0]


def parse_rpc(buf):
    """The statement and the named values of an RPC call of sp_executesql."""
    pos = skip_all_headers(buf)
    size = struct.unpack_from("<H", buf, pos)[0]
    pos += 2
    if size == 0xFFFF:
        procedure = struct.unpack_from("<H", buf, pos)[0]
        pos += 2
        is_executesql = procedure == 10
    else:
        is_executesql = buf[pos:pos + 2 * size].decode("utf-16-le").lower().endswith("sp_executesql")
        pos += 2 * size
    if not is_executesql:
        raise SqlError(2812, 16, "The stand-in runs no stored procedure but sp_executesql.")
    pos += 2  # option flags
    values = []
    while pos < len(buf) and buf[pos] not in (0x80, 0xFF):
        size = buf[pos]
        name = buf[pos + 1:pos + 1 + 2 * size].decode("utf-16-le")
        value, pos = read_value(buf, pos + 2 + 2 * size)  # past the name and its status flags
        values.append((name, value))
    return values[0][1], {name.lstrip("@"): value for name, value in values[2:]}


def statements(sql):
    """The statements of a command, split at the semicolons that end one."""
    start = 0
    for index, char in enumerate(sql):
        if char == ";" and sqlite3.complete_statement(sql[start:index + 1]):
            yield sql[start:index + 1]
            start = index + 1
    if sql[start:].strip():
        yield sql[start:]


class Database:
    def __init__(self, path, name):
        self.name = name
        self.lock = threading.Lock()
        is_new = not os.path.exists(path)
        self.connection = sqlite3.connect(":memory:", isolation_level=None, check_same_thread=False)
        self.connection.execute("ATTACH DATABASE ? AS dbo", (path,))
        if is_new:
            with open(SCHEMA, encoding="utf-8") as schema:
                self.connection.executescript(schema.read())
        self.columns, self.tables = {}, {}
        for table, sql in self.connection.execute("SELECT name, sql FROM dbo.sqlite_master WHERE type = 'table'"):
            self.tables[table.lower()] = sql
            for column in self.connection.execute('PRAGMA dbo.table_info("%s")' % table):
                self.columns[column[1].lower()] = column[2].lower()

    def execute(self, sql, values):
        """Runs each statement; returns (command, columns, rows, count) for each, or raises SqlError."""
        results = []
        with self.lock:
            for statement in statements(sql):
                verb = statement.split(None, 1)[0].upper()  # a statement holds at least its semicolon
                command = COMMANDS.get(verb, 0)
                try:
                    cursor = self.connection.execute(statement, values)
                    if cursor.description:
                        rows = cursor.fetchall()
                        results.append((command, [d[0] for d in cursor.description], rows, len(rows)))
                    else:
                        results.append((command, None, None, max(cursor.rowcount, 0)))
                except sqlite3.Error as error:
                    raise self.sql_error(str(error), verb) from error
        return results

    def sql_error(self, text, verb):
        found = re.match(r"(UNIQUE|NOT NULL) constraint failed: (\w+)\.([^,]+)", text)
        if found and found.group(1) == "UNIQUE":
            table = found.group(2)
            named = re.search(r"CONSTRAINT\s+\[?(\w+)\]?\s+PRIMARY KEY", self.tables.get(table.lower(), ""), re.I)
            kind = "PRIMARY KEY" if named else "UNIQUE KEY"
            constraint = named.group(1) if named else found.group(3)
            return SqlError(2627, 14, "Violation of %s constraint '%s'. Cannot insert duplicate key in object 'dbo.%s'."
                            % (kind, constraint, table))
        if found:
            return SqlError(515, 16, "Cannot insert the value NULL into column '%s', table '%s.dbo.%s'; "
                            "column does not allow nulls. %s fails." % (found.group(3), self.name, found.group(2), verb))
        if text.startswith("no such table"):
            return SqlError(208, 16, "Invalid object name '%s'." % text.split(":", 1)[1].strip())
        if text.startswith("no such column"):
            return SqlError(207, 16, "Invalid column name '%s'." % text.split(":", 1)[1].strip())
        return SqlError(102, 15, "Incorrect syntax: %s" % text)

    def column_type(self, name, rows, index):
        """(TDS type code, size) of a result column: from the schema, else from its values."""
        declared = self.columns.get(name.lower(), "")
        found = re.match(r"(\w+)\s*(?:\((\d+)\))?", declared)
        base, size = (found.group(1), int(found.group(2) or 1)) if found else ("", 0)
        if base in TYPE_CODES:
            return TYPE_CODES[base], size
        if base in INT_SIZES:
            return INTN, INT_SIZES[base]
        if base == "datetime":
            return DATETIMN, 8
        if base == "bit":
            return BITN, 1
        if base in ("float", "real"):
            return FLTN, 8
        sample = next((row[index] for row in rows if row[index] is not None), None)
        if isinstance(sample, int):
            return INTN, 8
        if isinstance(sample, float):
            return FLTN, 8
        return NVARCHAR, 4000

    def result_set(self, names, rows):
        types = [self.column_type(name, rows, index) for index, name in enumerate(names)]
        meta = struct.pack("<H", len(names))
        for name, (kind, size) in zip(names, types):
            meta += struct.pack("<IH", 0, 0x0009)  # nullable: SqlClient reads a not-null column as a fixed-length type
            if kind in (VARCHAR, CHAR):
                meta += bytes([kind]) + struct.pack("<H", size) + COLLATION
            elif kind in (NVARCHAR, NCHAR):
                meta += bytes([kind]) + struct.pack("<H", size * 2) + COLLATION
            else:
                meta += bytes([kind, size])
            meta += b_varchar(name)
        out = b"\x81" + meta
        for row in rows:
            out += b"\xd1" + b"".join(self.encode(kind, size, value) for (kind, size), value in zip(types, row))
        return out

    @staticmethod
    def encode(kind, size, value):
        if kind in (VARCHAR, CHAR, NVARCHAR, NCHAR):
            if value is None:
                return b"\xff\xff"
            text = str(value).ljust(size) if kind in (CHAR, NCHAR) else str(value)
            data = text.encode(CODEPAGE, "replace") if kind in (VARCHAR, CHAR) else text.encode("utf-16-le")
            return struct.pack("<H", len(data)) + data
        if value is None:
            return b"\x00"
        if kind == INTN:
            return bytes([size]) + int(value).to_bytes(size, "little", signed=size > 1)
        if kind == DATETIMN:
            return b"\x08" + datetime_bytes(value)
        if kind == BITN:
            return b"\x01" + bytes([1 if value else 0])
        return b"\x08" + struct.pack("<d", float(value))


class Session(socketserver.BaseRequestHandler):
    def handle(self):
        database = self.server.database
        while True:
            message = self.receive()
            if message is None:
                return
            kind, payload = message
            if kind == 0x12:
                self.send(self.prelogin())
            elif kind == 0x10:
                self.send(self.login(payload, database.name))
            elif kind == 0x06:
                self.send(done(0xFD, DONE_ATTN))
            elif kind in (0x01, 0x03):
                self.send(self.run(database, kind, payload))
            else:
                self.send(self.error_token(SqlError(4002, 16, "The stand-in takes no TDS message of type %d." % kind))
                          + done(0xFD, DONE_ERROR))

    def receive(self):
        payload = b""
        while True:
            header = self.read(8)
            if header is None:
                return None
            body = self.read(struct.unpack(">H", header[2:4])[0] - 8)
            if body is None:
                return None
            payload += body
            if header[1] & 0x01:
                return header[0], payload

    def read(self, size):
        data = b""
        while len(data) < size:
            chunk = self.request.recv(size - len(data))
            if not chunk:
                return None
            data += chunk
        return data

    def send(self, payload):
        room = PACKET_SIZE - 8
        parts = [payload[i:i + room] for i in range(0, len(payload), room)] or [b""]
        for number, part in enumerate(parts, 1):
            last = number == len(parts)
            self.request.sendall(struct.pack(">BBHHBB", 0x04, 1 if last else 0, len(part) + 8, 0, number % 256, 0) + part)

    @staticmethod
    def prelogin():
        options = [(0x00, bytes([15, 0, 0x07, 0xD0, 0, 0])),  # version
                   (0x01, b"\x02"),  # encryption: not supported, so no TLS
                   (0x02, b"\x00"),  # instance: the default one
                   (0x03, b""),  # thread id
                   (0x04, b"\x00")]  # MARS off
        offset = 5 * len(options) + 1
        head, data = b"", b""
        for code, value in options:
            head += struct.pack(">BHH", code, offset + len(data), len(value))
            data += value
        return head + b"\xff" + data

    @staticmethod
    def login(payload, default_name):
        offset, length = struct.unpack_from("<HH", payload, 68)
        name = payload[offset:offset + 2 * length].decode("utf-16-le") or default_name
        program = "NursesDB SQL Server stand-in"
        acknowledgement = b"\x01" + bytes([0x74, 0x00, 0x00, 0x04]) + b_varchar(program) + bytes([15, 0, 0, 1])
        return (token(0xE3, b"\x01" + b_varchar(name) + b_varchar(""))
                + token(0xE3, b"\x07" + bytes([len(COLLATION)]) + COLLATION + b"\x00")
                + token(0xAD, acknowledgement)
                + token(0xE3, b"\x04" + b_varchar(str(PACKET_SIZE)) + b_varchar(str(PACKET_SIZE)))
                + done(0xFD, 0))

    @staticmethod
    def error_token(error):
        return token(0xAA, struct.pack("<iBB", error.number, 1, error.klass) + us_varchar(error.message)
                     + b_varchar("standin") + b_varchar("") + struct.pack("<i", 1))

    def run(self, database, kind, payload):
        is_rpc = kind == 0x03
        inner = 0xFF if is_rpc else 0xFD
        try:
            if is_rpc:
                sql, values = parse_rpc(payload)
            else:
                sql, values = payload[skip_all_headers(payload):].decode("utf-16-le"), {}
            results = database.execute(sql, values)
        except SqlError as error:
            return self.error_token(error) + done(0xFE if is_rpc else 0xFD, DONE_ERROR)
        out = b""
        for number, (command, names, rows, count) in enumerate(results, 1):
            if names is not None:
                out += database.result_set(names, rows)
            status = (DONE_COUNT if command else 0) | (DONE_MORE if is_rpc or number < len(results) else 0)
            out += done(inner, status, command, count)
        if is_rpc:
            out += b"\x79" + struct.pack("<i", 0) + done(0xFE, 0, 0xE0)
        return out or done(0xFD, 0)


class Server(socketserver.ThreadingTCPServer):
    daemon_threads = True
    allow_reuse_address = True


def main():
    if len(sys.argv) != 3:
        sys.exit(__doc__)
    server = Server(("127.0.0.1", int(sys.argv[1])), Session)
    server.database = Database(sys.argv[2], "NursesDB")
    print("SQL Server stand-in listening on 127.0.0.1:%s, database %s" % (sys.argv[1], sys.argv[2]), flush=True)
    server.serve_forever()


if __name__ == "__main__":
    main()
