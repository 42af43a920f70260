#!/bin/sh
# Stand-in for the update server that Web_update names (http://updates.example/version.html and
# Setup_TS.zip): serves this folder's version.html (the newest program version, digits and dots
# only, no comment possible) and Setup_TS.zip (a tiny real zip) on 127.0.0.1 port 80. Run as root.
# The program's address stays; its host name is pointed at this machine through /etc/hosts.
grep -q '^127\.0\.0\.1[[:space:]]\+updates\.example$' /etc/hosts || echo '127.0.0.1 updates.example' >> /etc/hosts
cd "$(dirname "$0")" && exec python3 -m http.server 80 --bind 127.0.0.1
