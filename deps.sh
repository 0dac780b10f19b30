#!/usr/bin/env bash
# Installs what a new machine lacks to build, test and run the program (Debian packages; the .NET SDK is assumed).
set -euo pipefail
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
[ -x /usr/lib/postgresql/15/bin/postgres ] || need+=(postgresql-15)
command -v bc >/dev/null || need+=(bc)
locale -a 2>/dev/null | grep -qi '^es_ES.utf8' || need+=(locales)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
if ! locale -a 2>/dev/null | grep -qi '^es_ES.utf8'; then
  sed -i 's/^# *es_ES.UTF-8/es_ES.UTF-8/' /etc/locale.gen && locale-gen >/dev/null || true
fi
