#!/bin/bash
# Stand-in for PA Calculator's update server, on this machine only. It serves the newest version
# number given as its argument as http://127.0.0.1:8787/version.txt, the default of the updateUrl
# setting, until it is stopped. Usage: stubs/update_server.sh 1.1.0.0
set -euo pipefail
dir=$(mktemp -d)
echo "$1" > "$dir/version.txt"
exec python3 -m http.server 8787 --bind 127.0.0.1 --directory "$dir"
