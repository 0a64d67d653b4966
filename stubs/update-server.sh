#!/usr/bin/env bash
# Stand-in for the update server, which no machine here reaches: serves the folder $1 (holding
# files/setup.exe, the update) on 127.0.0.1, port $2, with Python's http.server.
exec python3 -m http.server --bind 127.0.0.1 --directory "$1" "$2"
