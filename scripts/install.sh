#!/bin/bash
# Installs the Debian packages the program, its tests and its database need, when they are missing.
need=()
for p in mono-complete xvfb xauth mariadb-server; do dpkg -s "$p" >/dev/null 2>&1 || need+=("$p"); done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
