#!/bin/sh
# Stand-in for the vendor's licence server. frmNov (moving the licence to a new disk, raising the
# property limit) and the login's new-disk check read the first line of Hafaala.txt from the
# vendor's host. This points that host at this machine and serves stubs/rishayon/ on
# 127.0.0.1:80: both Hafaala.txt paths answer "No confirmation", which confirms no serial, no
# property count and no new disk. It runs in the foreground; needs root (port 80, /etc/hosts).
set -e
grep -q '[[:space:]]vendor\.example\([[:space:]]\|$\)' /etc/hosts || echo '127.0.0.1 vendor.example' >> /etc/hosts
exec /usr/bin/python3 -m http.server 80 --bind 127.0.0.1 --directory "$(dirname "$0")/rishayon"
