#!/usr/bin/env bash
# Installs what H2182MT needs to build, run and be tested here (Mono, libgdiplus, Shift_JIS,
# Xvfb, Japanese fonts, PostgreSQL) when missing, then starts the database and loads it.
set -euo pipefail
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-devel libgdiplus)
[ -n "$(ls /usr/lib/mono/gac/I18N.CJK 2>/dev/null)" ] || need+=(libmono-i18n-cjk4.0-cil)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
[ -n "$(fc-list 2>/dev/null | grep -i 'Noto Sans CJK')" ] || need+=(fonts-noto-cjk)
[ -n "$(fc-list 2>/dev/null | grep -i 'IPAGothic')" ] || need+=(fonts-ipafont-gothic)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
# The screens' "MS UI Gothic" is drawn with IPAGothic (see fonts.conf).
cmp -s fonts.conf /etc/fonts/local.conf || cp fonts.conf /etc/fonts/local.conf
bash src/db/setup.sh
