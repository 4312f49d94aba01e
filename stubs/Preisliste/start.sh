#!/bin/sh
# Stand-in for the vendor's download server of the price list: the licence dialog (LizenzSource)
# downloads http://www.software-vendor.example/prs.accdb when it opens. This makes prs.accdb from
# src/prs.sql and the price list in Preisliste.sql, points the server's host name at this machine
# (an /etc/hosts entry, added once) and serves the file over HTTP on port 80 until it is stopped
# (Ctrl+C). Needs root (port 80, /etc/hosts), sqlite3 and python3.
set -e
Hier=$(cd "$(dirname "$0")" && pwd)
Host=www.software-vendor.example
Ordner=$(mktemp -d)
cat "$Hier/../../src/prs.sql" "$Hier/Preisliste.sql" | sqlite3 -bail "$Ordner/prs.accdb"
grep -q "[[:space:]]$Host\$" /etc/hosts || echo "127.0.0.1 $Host" >> /etc/hosts
cd "$Ordner"
exec python3 -m http.server 80 --bind 127.0.0.1
