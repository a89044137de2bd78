#!/bin/bash
# Starts the program on this machine: MariaDB with the schema, the stand-in services on 127.0.0.1,
# then the program (under Xvfb when there is no display).
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=it_IT.UTF-8 DOTNET_CLI_UI_LANGUAGE=en
command -v mono >/dev/null && command -v mysqld_safe >/dev/null && command -v cupsd >/dev/null && fc-list | grep -q Liberation || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth mariadb-server cups-daemon cups-client fonts-liberation; }
bash db/start.sh
bash .ci/printer.sh
dotnet build stubs/services/StubServer.vbproj -nologo -v q
dotnet build src/GarbeTo.vbproj -nologo -v q
(mono stubs/services/bin/Debug/net48/StubServer.exe >/tmp/stubserver.log 2>&1 &)
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/GarbeTo.exe; else xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Debug/net48/GarbeTo.exe; fi
