# Starts the stand-ins the program's jobs need on this machine (see README); sourced by
# start.sh and test.sh, which stop them again when they end.

# start_smtp PASSWORD FOLDER: the mail server's stand-in on 127.0.0.1:587.
start_smtp() {
  local log="$2.log"
  mkdir -p "$2"
  /usr/bin/python3 stubs/smtp/smtp_server.py "$1" "$2" > "$log" 2>&1 &
  smtp_pid=$!
  trap 'kill $smtp_pid 2>/dev/null' EXIT
  for _ in $(seq 150); do
    grep -q listening "$log" && return 0
    kill -0 $smtp_pid 2>/dev/null || break
    sleep 0.2
  done
  echo "The SMTP stand-in did not start:" >&2; cat "$log" >&2; return 1
}

# start_printer: CUPS, started when it is not running, with a CUPS-PDF queue as the default
# printer; what is printed lands as a PDF in ~/PDF.
start_printer() {
  pgrep -x cupsd >/dev/null || cupsd
  for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.2; done
  lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
  lpadmin -d PDF
}
