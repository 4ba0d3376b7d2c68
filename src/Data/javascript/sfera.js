// Placeholder: the FX script sfera.js is missing.
