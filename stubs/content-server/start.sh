#!/bin/bash
# Starts the content-server stand-in (content_server.py beside this file) and runs a command,
# normally the program, with it; stops the server when the command ends.
#   stubs/content-server/start.sh FOLDER COMMAND [ARGS...]
# FOLDER holds the files to serve as FOLDER/<host>/<path>, e.g.
#   FOLDER/files.example/PelneliaBrowse/CATEGORIES/CATL1/CATL1.txt
# The local CA is kept in $CONTENT_CA (default: $XDG_CONFIG_HOME/pelnelia-content-ca) and put in
# the Mono trust store of the run's user (cert-sync --user, under the same XDG_CONFIG_HOME).
# The command gets http_proxy pointing at the server: Mono sends http and https through it.
# Without a COMMAND it prints the http_proxy line and serves until stopped.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(cd "$1" && pwd); shift
ca=${CONTENT_CA:-${XDG_CONFIG_HOME:-$HOME/.config}/pelnelia-content-ca}
out=$(mktemp)
python3 "$here/content_server.py" "$root" "$ca" 0 > "$out" &
server=$!
trap 'kill $server 2>/dev/null; rm -f "$out"' EXIT
for _ in $(seq 100); do grep -q '^PORT' "$out" && break; sleep 0.1; done
port=$(sed -n 's/^PORT //p' "$out")
[ -n "$port" ] || { echo "content server did not start" >&2; exit 1; }
cert-sync --user "$ca/ca.crt" > /dev/null
export http_proxy=http://127.0.0.1:$port
if [ $# -eq 0 ]; then echo "http_proxy=$http_proxy"; wait $server; else "$@"; fi
