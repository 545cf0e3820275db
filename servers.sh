# Sourced by start.sh and test.sh: builds the stand-ins, starts the servers the program talks to
# (stopped when the calling script ends) and sets the program's environment. $1 is the working
# folder; the FTP server's files land in $1/ftp and the mail in $1/mail.
WORK="$(realpath "$1")"
ROOT="$(dirname "$(realpath "${BASH_SOURCE[0]}")")"
mkdir -p "$WORK/ftp"
dotnet build "$ROOT/stubs/Store/Store.vbproj" -nologo -v q > /dev/null
dotnet build "$ROOT/stubs/mono-webkit/mono-webkit.vbproj" -nologo -v q > /dev/null
mono "$ROOT/stubs/Store/bin/Debug/net48/Store.exe" 18080 > "$WORK/store.log" 2>&1 &
PIDS="$!"
/usr/bin/python3 "$ROOT/stubs/ftpserver.py" "$WORK/ftp" > "$WORK/ftp.log" 2>&1 &
PIDS="$PIDS $!"
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 -c aiosmtpd.handlers.Mailbox "$WORK/mail" > "$WORK/smtp.log" 2>&1 &
PIDS="$PIDS $!"
trap 'kill $PIDS 2> /dev/null' EXIT
export http_proxy=http://127.0.0.1:18080 no_proxy=127.0.0.1,localhost
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$ROOT/stubs/mono-webkit/bin/Debug/net48"
for port in 18080 2121 25; do
    for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/$port) 2> /dev/null && break; sleep 0.2; done
done
