#!/usr/bin/env python3
"""Stand-in for the controller device (an HGM4020T or HFC6100LT module), for running and
testing the program on a machine without the real hardware. It is written from what the
program's own code sends and expects (FormMain/Common.vb ReadWriteData/ReadModuleInfo,
NorleNix/ModbusTCP.cs), not from any vendor document.

It keeps memory (holding registers, input registers, coils) and answers Modbus functions
1, 3, 4, 5, 6 from it; writes change it. Three transports serve the same memory:
  - Modbus RTU on a pseudo-terminal (symlink --pty, default /tmp/ttyCTRL),
  - Modbus TCP on 127.0.0.1:--tcp-port (default 502),
  - raw RTU frames over TCP on 127.0.0.1:--usb-port (default 5020), for the USB_HID_4000N stand-in.

Usage: python3 stubs/controller.py [HGM4020T|HFC6100LT] [--pty P] [--tcp-port N] [--usb-port N]
       [--set ADDR=VALUE ...]     (ADDR/VALUE decimal or 0x hex; sets holding registers)
"""
import argparse, os, select, signal, socket, socketserver, sys, threading, time, tty

MODELS = {"HGM4020T": 1, "HFC6100LT": 2}  # model code in input register 15

hold = [0] * 65536
inp = [0] * 65536
coils = bytearray(65536)
lock = threading.Lock()


def crc16(data):
    crc = 0xFFFF
    for b in data:
        crc ^= b
        for _ in range(8):
            crc = (crc >> 1) ^ 0xA001 if crc & 1 else crc >> 1
    return crc


def put_text(start, text, nregs):
    """Two characters per register, low byte first, padded with spaces."""
    text = text.ljust(nregs * 2)[:nregs * 2]
    for i in range(nregs):
        inp[start + i] = ord(text[2 * i]) | (ord(text[2 * i + 1]) << 8)


def pdu_reply(pdu):
    """Answer one request PDU (fn, a hi, a lo, n hi, n lo) from memory; returns the reply PDU."""
    fn = pdu[0]
    addr = (pdu[1] << 8) | pdu[2]
    val = (pdu[3] << 8) | pdu[4]

    def exc(code):
        return bytes([fn | 0x80, code])

    with lock:
        if fn == 1:
            if not 1 <= val <= 2000:
                return exc(3)
            if addr + val > len(coils):
                return exc(2)
            data = bytearray((val + 7) // 8)
            for i in range(val):
                if coils[addr + i]:
                    data[i // 8] |= 1 << (i % 8)
            return bytes([fn, len(data)]) + bytes(data)
        if fn in (3, 4):
            if not 1 <= val <= 125:
                return exc(3)
            if addr + val > 65536:
                return exc(2)
            mem = hold if fn == 3 else inp
            out = bytearray([fn, val * 2])
            for r in mem[addr:addr + val]:
                out += bytes([r >> 8, r & 0xFF])
            return bytes(out)
        if fn == 5:
            if val not in (0xFF00, 0x0000):
                return exc(3)
            if addr >= len(coils):
                return exc(2)
            coils[addr] = 1 if val == 0xFF00 else 0
            return bytes(pdu[:5])
        if fn == 6:
            hold[addr] = val
            return bytes(pdu[:5])
    return exc(1)


def rtu_take(buf):
    """Take complete 8-byte RTU requests off the front of buf; return the replies to send.
    A bad CRC drops one byte (resync)."""
    out = b""
    while len(buf) >= 8:
        frame = bytes(buf[:8])
        if crc16(frame[:6]) != frame[6] | (frame[7] << 8):
            del buf[0]
            continue
        del buf[:8]
        reply = bytes([frame[0]]) + pdu_reply(frame[1:6])  # echo the address byte
        if frame[0] == 0:
            continue  # address 0 is a broadcast: carried out, never answered
        c = crc16(reply)
        out += reply + bytes([c & 0xFF, c >> 8])
    return out


class ModbusTCPHandler(socketserver.BaseRequestHandler):
    def handle(self):
        s = self.request
        buf = b""
        while True:
            chunk = s.recv(4096)
            if not chunk:
                return
            buf += chunk
            while len(buf) >= 7:
                length = (buf[4] << 8) | buf[5]
                if len(buf) < 6 + length:
                    break
                head, pdu, buf = buf[:7], buf[7:6 + length], buf[6 + length:]
                if len(pdu) < 5:
                    pdu = pdu + bytes(5 - len(pdu))
                reply = pdu_reply(pdu)
                n = len(reply) + 1
                s.sendall(head[:4] + bytes([n >> 8, n & 0xFF, head[6]]) + reply)


class USBHandler(socketserver.BaseRequestHandler):
    def handle(self):
        buf = bytearray()
        while True:
            chunk = self.request.recv(4096)
            if not chunk:
                return
            buf += chunk
            out = rtu_take(buf)
            if out:
                self.request.sendall(out)


class Server(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


def pty_loop(master, stop):
    buf = bytearray()
    while not stop.is_set():
        r, _, _ = select.select([master], [], [], 0.2)
        if not r:
            continue
        try:
            chunk = os.read(master, 4096)
        except OSError:
            continue
        buf += chunk
        out = rtu_take(buf)
        if out:
            os.write(master, out)


def main():
    ap = argparse.ArgumentParser(description="Controller device stand-in (Modbus RTU/TCP)")
    ap.add_argument("model", nargs="?", default="HGM4020T", choices=sorted(MODELS))
    ap.add_argument("--pty", default="/tmp/ttyCTRL")
    ap.add_argument("--tcp-port", type=int, default=502)
    ap.add_argument("--usb-port", type=int, default=5020)
    ap.add_argument("--version", default="V1.0")
    ap.add_argument("--set", action="append", default=[], metavar="ADDR=VALUE")
    a = ap.parse_args()

    put_text(0, a.model, 10)
    put_text(10, a.version, 5)
    inp[15] = MODELS[a.model]
    for item in a.set:
        k, v = item.split("=", 1)
        hold[int(k, 0)] = int(v, 0) & 0xFFFF

    stop = threading.Event()
    signal.signal(signal.SIGTERM, lambda *_: stop.set())
    signal.signal(signal.SIGINT, lambda *_: stop.set())

    master, slave = os.openpty()  # the slave stays open here so the master never sees EIO
    tty.setraw(master)
    tty.setraw(slave)
    slave_path = os.ttyname(slave)
    if os.path.islink(a.pty):
        os.unlink(a.pty)
    os.symlink(slave_path, a.pty)

    servers = [Server(("127.0.0.1", a.tcp_port), ModbusTCPHandler),
               Server(("127.0.0.1", a.usb_port), USBHandler)]
    threads = [threading.Thread(target=s.serve_forever, daemon=True) for s in servers]
    threads.append(threading.Thread(target=pty_loop, args=(master, stop), daemon=True))
    for t in threads:
        t.start()
    print("slave pty %s" % slave_path)
    print("ready pty=%s tcp=%d usb=%d model=%s" % (a.pty, a.tcp_port, a.usb_port, a.model), flush=True)

    # Sleep and test, not stop.wait(): a handler's stop.set() could block on the lock wait() holds.
    while not stop.is_set():
        time.sleep(0.5)
    for s in servers:
        s.shutdown()
        s.server_close()
    if os.path.islink(a.pty) and os.readlink(a.pty) == slave_path:
        os.unlink(a.pty)
    os.close(master)
    os.close(slave)
    print("stopped", flush=True)


if __name__ == "__main__":
    main()
