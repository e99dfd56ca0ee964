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
