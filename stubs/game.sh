#!/usr/bin/env bash
# Stand-in for the game, a host program that can't be had here: it makes the game folder given as
# $1 and points the GameDir value, under the registry key that src/Form1.vb reads, at that folder.
# Under Mono, HKEY_CURRENT_USER is kept in files under ~/.mono/registry, with key paths in lower case.
set -e
mkdir -p "$1"
dir=$(cd "$1" && pwd)
key="$HOME/.mono/registry/CurrentUser/software/lionhead studios ltd/themovies"
mkdir -p "$key"
echo "<values><value name=\"GameDir\" type=\"string\">$dir</value></values>" > "$key/values.xml"
echo "GameDir = $dir"
