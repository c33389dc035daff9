#!/bin/sh
# STAND-IN for the DTR and RTS lines that a pty lacks: Mono's SerialPort.Open sets them and fails
# on a pty with "Inappropriate ioctl for device". This runs a command with a copy of the machine's
# Mono config in which set_signal answers success, and with MONO_IOMAP=all for the program's
# backslash paths. Usage: stubs/mono-pty.sh COMMAND [ARGS...]
config="${TMPDIR:-/tmp}/quanefen-mono-config"
sed '/<dllmap dll="MonoPosixHelper" target=/i\	<dllmap dll="MonoPosixHelper" os="!windows"><dllentry dll="libc.so.6" name="set_signal" target="abs"/></dllmap>' \
    /etc/mono/config > "$config"
MONO_CONFIG="$config" MONO_IOMAP=all exec "$@"
