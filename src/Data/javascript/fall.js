// Placeholder: the FX script fall.js is missing.
