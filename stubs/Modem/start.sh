#!/bin/bash
# GSM modem stand-in: socat joins a pseudo-terminal ($dir/ttyGSM0, the port name to type in
# frmSendSMS) to Modem.exe, which keeps the messages in $dir/messages.txt.
# A pseudo-terminal has no modem lines: Mono's SerialPort.Open sets DTR and RTS through
# libMonoPosixHelper's set_signal, whose TIOCMGET a pty refuses ("Inappropriate ioctl for device").
# $dir/mono.config is the system's Mono config with that one function mapped to a call that does
# nothing (getpid); start the program (or the tests) with MONO_CONFIG=$dir/mono.config.
here=$(cd "$(dirname "$0")" && pwd)
dir=${MODEM_DIR:-/tmp/quabetec-modem}
mkdir -p "$dir"
sed 's#^\(\s*\)<dllmap dll="MonoPosixHelper" target#\1<dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="getpid"/></dllmap>\n&#' /etc/mono/config > "$dir/mono.config"
[ -f "$here/bin/Debug/Modem.exe" ] || dotnet build "$here/Modem.vbproj" -nologo -v q >/dev/null
if ! { [ -f "$dir/socat.pid" ] && kill -0 "$(cat "$dir/socat.pid")" 2>/dev/null; }; then
  nohup socat PTY,link="$dir/ttyGSM0",raw,echo=0 EXEC:"mono $here/bin/Debug/Modem.exe $dir/messages.txt" >"$dir/socat.log" 2>&1 &
  echo $! > "$dir/socat.pid"
  for i in $(seq 20); do [ -e "$dir/ttyGSM0" ] && break; sleep 0.5; done
fi
echo "modem on $dir/ttyGSM0; MONO_CONFIG=$dir/mono.config"
