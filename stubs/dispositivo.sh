#!/bin/sh
# Starts a device stand-in (Dispositivo.exe, built into bin/) on a pseudo-terminal linked as a
# serial port, so that the tools list it and open it (they run with bin/linha-serial.so preloaded).
# Use: stubs/dispositivo.sh KIND [FRAMES_FILE]   KIND: radio-modem, modem-gprs, monitor-innet,
# telecomando-gsm, utr-innet, utr-gsm or utr-connflex.  PORTA sets the port (default /dev/ttyUSB0).
bin=$(cd "$(dirname "$0")/../bin" && pwd)
exec socat pty,rawer,link="${PORTA:-/dev/ttyUSB0}" EXEC:"mono $bin/Dispositivo.exe $*"
