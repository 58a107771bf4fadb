#!/usr/bin/env bash
# Installs the Debian packages the page's host needs (as root): Mono with System.Web,
# fastcgi-mono-server4 and nginx. Extra package names may be given as arguments.
set -euo pipefail
packages=(mono-runtime mono-fastcgi-server4 libmono-system-web4.0-cil libmono-system-web-extensions4.0-cil
  libmono-system-data4.0-cil libmono-system-configuration4.0-cil libmono-system-xml4.0-cil nginx-light "$@")
missing=()
for package in "${packages[@]}"; do
  dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${missing[@]}"
fi
