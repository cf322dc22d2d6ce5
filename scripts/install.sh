#!/usr/bin/env bash
# Installs the Debian packages the build, the tests and the program need, when missing. Help Guide
# opens help.html through its first line (#!/usr/bin/xdg-open), which hands it to the HTML viewer.
set -e
need=()
for p in mono-complete xvfb xauth postgresql xdg-utils dillo; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${need[@]}"
fi
