#!/bin/bash
# A printer queue for this machine (a device): CUPS with one raw queue, GarbeTo, that prints to
# /dev/null and is the default. Mono needs a printer even for a print preview.
set -e
command -v cupsd >/dev/null || apt-get install -y -qq cups-daemon cups-client >/dev/null
sed -i 's/^#\?FileDevice No/FileDevice Yes/' /etc/cups/cups-files.conf
grep -q '^FileDevice Yes' /etc/cups/cups-files.conf || echo 'FileDevice Yes' >> /etc/cups/cups-files.conf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
lpadmin -p GarbeTo -E -v file:///dev/null -m raw 2>/dev/null
lpadmin -d GarbeTo
